' Pays out a client's credit as a refund from a chosen account, and moves credit between two
' entries of the same client. On load the currency, client and transfer-from combos are filled and
' every credit is listed; picking a client or a currency narrows the list through loadclientcredit
' using clid and CurrencyId. Clicking a credit row copies its client id, credit, entry id and bill
' of lading into labels and fields, which save and btnTransfer_Click read back. The account combo
' sets CrAccountID, CrAccountItemID, CraccType and checkBankID, which save passes on, so an
' account should be chosen before btnAdd. With chkTransfer on, row clicks alternate between the
' from side and the to side, tracked by the transfer flag.
Imports LansaVex

Public Class ClientRefunds
    ''' <summary>
    ''' The user attached to every refund save, built from myuserid when the form instance is
    ''' created.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' transfer False means the next row click fills the from side and True means it fills the to
    ''' side. clid stays 0 until a client is chosen, and while it is 0 the unfiltered list is shown.
    ''' </summary>
    Dim transfer As Boolean = False, pcontNo As String, creditfrom As Decimal = 0, creditTo As Decimal = 0, clientFrom As Short, clientTo As Short, hsefrom As Integer, hseTo As Integer, clid As Integer = 0, bankid As Integer = 0
    ''' <summary>
    ''' Set by cboCashTransfer_SelectedIndexChanged and read by save.
    ''' </summary>
    Dim CrAccountName As String = "", CraccountItemName As String = "", CrAccountID As Short = 0, CrAccountItemID As Short = 0, CraccType As String = "", AccountName As String = "", AccountItemName As String = ""
    ''' <summary>
    ''' checkBankID stays 0 when the chosen account has no bank.
    ''' </summary>
    Dim checkBankID As Short = 0, cb As New loadsticombos
    ''' <summary>
    ''' Starts at 1 and changes only in cboCurrency_SelectedIndexChanged; cash balance, transfer
    ''' accounts and filtered credits all use it.
    ''' </summary>
    Dim CurrencyId As Integer = 1
    ''' <summary>
    ''' Currencies load before the default currency's name is put into the combo. loadTransferFrom
    ''' runs last, so it uses whatever CurrencyId holds at that point.
    ''' </summary>
    Private Sub ClientRefunds_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        loadcurrencies()
        Dim nCurrency As New currency(0, "")
        nCurrency = nCurrency.selectcurrency
        lblCurr.Text = nCurrency.currencyname
        cboCurrency.Text = nCurrency.currencyname
        loadclients()
        creditList()
        loadTransferFrom()
    End Sub
    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub
    ''' <summary>
    ''' Shows the cash balance for the current CurrencyId; only the cash branch of the account combo
    ''' calls it.
    ''' </summary>
    Private Sub cashBalance()
        Dim nAccountItem As New accountItem(0, "", "", 0, Nothing, "")
        nAccountItem = nAccountItem.selectcashbalance(CurrencyId)
        lblCashInHand.Text = nAccountItem.AccountItemBalance
    End Sub
    Public Sub loadclients()
        ' Uses a new local instance, not the form-level cb.
        Dim cb As New loadsticombos
        cb.loadclients4Refund(cboClient)
    End Sub
    Private Sub loadTransferFrom()
        Dim cb As New loadsticombos
        cb.loadTransferFromAccount(cboCashTransfer, CurrencyId)
    End Sub
    ''' <summary>
    ''' myerrors marks the empty controls, and the two checks below stop the save without a message
    ''' box.
    ''' </summary>
    Public Sub save()
        Try
            myerrors()
            If txtAmountPaid.Text = "" Then Exit Sub
            If pnlCheque.Visible = True And txtChequeNo.Text = "" Then Exit Sub

            Dim newclientrefund As New clientrefundpayment(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
            ' The client carries its remaining credit, which is the clicked row's credit less the
            ' payment: with 500 in lblCredits and 200 paid, it carries 300.
            Dim newclient As New client(CInt(lblClientId.Text), "", "", "", "", "", "", "", "", "", CDec(lblCredits.Text) - CDec(txtAmountPaid.Text), 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            ' Only the entry id from lblHseID and the "PREPAID" text are set; the other arguments
            ' are empty.
            Dim newhouse As New norrarix(CInt(lblHseID.Text), Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            newclientrefund.amountpaid = CDec(txtAmountPaid.Text.Trim)
            newclientrefund.userdetail = auser
            newclientrefund.datepaid = dtpDatePaid.Value.Date
            newclientrefund.house = newhouse
            newclientrefund.cheque = txtChequeNo.Text
            newclientrefund.myclient = newclient
            ' On success the fields are cleared, the list is reloaded, and pnlMain is disabled so
            ' that a row must be clicked before the next refund.
            If newclientrefund.addclientrefundpayment(CrAccountID, CrAccountItemID, CrAccountName, CraccType, checkBankID, CurrencyId) Then
                Call cleaner()
                ' With a client chosen only that client's credits are reloaded, as after a transfer.
                If clid = 0 Then creditList() Else loadclientcredit()
                pnlMain.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Refund")
        End Try
    End Sub
    ''' <summary>
    ''' Only flags the controls; save repeats the same tests to actually stop.
    ''' </summary>
    Private Sub myerrors()
        If pnlCheque.Visible = True And txtChequeNo.Text = "" Then
            ErrorProvider1.SetError(txtChequeNo, "Please enter cheque number")
        Else
            ErrorProvider1.SetError(txtChequeNo, (""))
        End If
        If txtAmountPaid.Text = "" Then
            ErrorProvider1.SetError(txtAmountPaid, "Please enter amount paid")
        Else
            ErrorProvider1.SetError(txtAmountPaid, (""))
        End If
    End Sub
    ''' <summary>
    ''' Credit labels are set to 0 rather than blank, so later CDec calls on them still parse.
    ''' lblClientId and lblHseID are kept.
    ''' </summary>
    Private Sub cleaner()
        txtAmountPaid.Text = ""
        txtChequeNo.Text = ""
        pnlCheque.Visible = False
        lblCredits.Text = 0
        lblPreviouscredit.Text = 0
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' With credits of 150, an amount of 200 is rejected here. An empty or non-numeric
            ' amount makes CDec throw, and the catch shows the message.
            If CDec(txtAmountPaid.Text) > CDec(lblCredits.Text) Then MsgBox("Cannot pay more than client's available credits", MsgBoxStyle.Critical, "Refund") : Exit Sub
            ' Zero and negative amounts are refused.
            If Not CDec(txtAmountPaid.Text) > 0 Then MsgBox("Cannot refund a negative or 0 credits", MsgBoxStyle.Critical, "Refund") : Exit Sub
            ' An amount below the full credit needs confirmation, while an amount equal to it
            ' saves at once: with credits of 150, entering 100 prompts and entering 150 does not.
            If CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) < CDec(lblCredits.Text) Then
                If MsgBox("Please check amount entered, continue?", MsgBoxStyle.Information + vbYesNo, "Check Amount") = vbNo Then
                    Exit Sub
                Else

                    save()
                End If
            Else
                save()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Refund")
        End Try
    End Sub

    ''' <summary>
    ''' cboCashTransfer_SelectedIndexChanged also enables btnAdd, whatever this box holds.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        If txtAmountPaid.Text = "" Then
            btnAdd.Enabled = False
        Else
            btnAdd.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Lists every credit without a currency filter. The column order (name, bill of lading, client
    ''' number, amount, client id, entry id) is what lvCredits_Click reads by index 1 to 5. Errors
    ''' are swallowed, so the list may be left partly filled.
    ''' </summary>
    Private Sub creditList()
        Dim total As Decimal = 0
        Dim newclientcredits As clientrefundpayment
        Dim clientcredits As ArrayList
        Try
            newclientcredits = New clientrefundpayment(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
            lvCredits.Items.Clear()
            clientcredits = newclientcredits.selectclientcredits

            For Each acredit As clientrefundpayment In clientcredits
                Dim item As New ListViewItem(acredit.myclient.name)
                item.SubItems.Add(acredit.house.billoflading)
                item.SubItems.Add(acredit.myclient.clientnumber)
                item.SubItems.Add(acredit.amountpaid)
                item.SubItems.Add(acredit.myclient.clientid)
                item.SubItems.Add(acredit.house.norrarixid)

                lvCredits.Items.Add(item)
                total = total + acredit.amountpaid
            Next
            ' The "#,0.00" pattern groups thousands. 1234.5 shows as 1,234.50,
            ' and 5 shows as 5.00.
            lblTotal.Text = total.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Lists only the chosen client's credits in the current currency and totals them in
    ''' lblTotCredits rather than lblTotal.
    ''' </summary>
    Private Sub loadclientcredit()
        Dim newclientcredits As clientrefundpayment
        Dim clientcredits As ArrayList
        Try
            newclientcredits = New clientrefundpayment(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
            lvCredits.Items.Clear()
            lblTotCredits.Text = 0
            clientcredits = newclientcredits.selectclientcredits(clid, CurrencyId)

            For Each acredit As clientrefundpayment In clientcredits
                Dim item As New ListViewItem(acredit.myclient.name)
                item.SubItems.Add(acredit.house.billoflading)
                item.SubItems.Add(acredit.myclient.clientnumber)
                item.SubItems.Add(acredit.amountpaid)
                item.SubItems.Add(acredit.myclient.clientid)
                item.SubItems.Add(acredit.house.norrarixid)
                ' The running sum lives in the label text and is parsed back on each row: rows of
                ' 100 and 50 give 150, which is then shown as 150.00.
                lblTotCredits.Text = CDec(lblTotCredits.Text) + acredit.amountpaid
                lvCredits.Items.Add(item)
            Next
            lblTotCredits.Text = CDec(lblTotCredits.Text).ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' SelectedItems(0) throws when nothing is selected, and the empty catch ignores it. The
    ''' subitem indices match the column order built by creditList and loadclientcredit.
    ''' </summary>
    Private Sub lvCredits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCredits.Click

        Try
            Dim item As ListViewItem = lvCredits.SelectedItems(0)
            lblClientId.Text = item.SubItems(4).Text
            lblClientNo.Text = item.SubItems(2).Text
            lblCredits.Text = item.SubItems(3).Text
            lblHseID.Text = item.SubItems(5).Text
            pcontNo = item.SubItems(1).Text
            item = Nothing
            pnlMain.Enabled = True

            ' Clicks alternate: the first sets the from side, the second sets the to side, and a
            ' third overwrites the from side.
            If chkTransfer.Checked = True Then
                If (transfer = False) Then
                    txtFrom.Text = pcontNo
                    creditfrom = CDec(lblCredits.Text)
                    clientFrom = CShort(lblClientId.Text)
                    hsefrom = CInt(lblHseID.Text)
                    lblFromAmt.Text = lblCredits.Text
                    transfer = True
                Else
                    txtTo.Text = pcontNo
                    creditTo = CDec(lblCredits.Text)
                    clientTo = CShort(lblClientId.Text)
                    hseTo = CInt(lblHseID.Text)
                    lblToAmt.Text = lblCredits.Text
                    transfer = False

                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on TextChanged despite its name, so btnTransfer follows whether the box holds any text.
    ''' </summary>
    Private Sub txtTAmount_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTAmount.TextChanged
        Try
            If txtTAmount.Text.Length > 0 Then
                btnTransfer.Enabled = True
            Else
                btnTransfer.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The checks run in order: enough credit, not negative, different entries, same client.
    ''' </summary>
    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        Try

            ' With 300 of credit on the from entry, a transfer of 350 gives -50 and is refused.
            If (creditfrom - CDec(IIf(txtTAmount.Text = "", 0, txtTAmount.Text))) < 0 Then
                MsgBox("Not enough credit", MsgBoxStyle.Exclamation, "Credit")
                txtTAmount.Focus()
                txtTAmount.SelectAll()
                Exit Sub
            End If
            If CDec(IIf(txtTAmount.Text = "", 0, txtTAmount.Text)) < 0 Then
                MsgBox("Cannot transfer a negative amount", MsgBoxStyle.Exclamation, "Credit")
                txtTAmount.Focus()
                txtTAmount.SelectAll()
                Exit Sub
            End If
            ' Also stops the transfer when neither side has been picked, since both ids are then
            ' 0.
            If hsefrom = hseTo Then
                MsgBox("Cannot transfer credit to the same entry", MsgBoxStyle.Exclamation, "Credit")
                lvCredits.Focus()
                Exit Sub
            End If
            If Not clientFrom = clientTo Then
                MsgBox("Cannot transfer credit to a different client", MsgBoxStyle.Exclamation, "Credit")
                lvCredits.Focus()
                Exit Sub
            End If


            Dim newclientcredit As New clientrefundpayment(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")

            ' lblClientId holds the last clicked row's client, and the check above makes it equal
            ' to both sides' client.
            If newclientcredit.creditTransfer(CDec(txtTAmount.Text), hsefrom, hseTo, CInt(lblClientId.Text)) = True Then
                If clid = 0 Then
                    creditList()
                Else
                    loadclientcredit()
                End If
                ' Unchecking fires chkTransfer_CheckedChanged, which resets the fields and the
                ' transfer flag.
                chkTransfer.Checked = False
                resetTransfer()
                lblClientNo.Text = ""
                lblCredits.Text = ""

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Leaves the transfer flag alone; chkTransfer_CheckedChanged clears it.
    ''' </summary>
    Private Sub resetTransfer()
        txtFrom.Text = ""
        txtTAmount.Text = ""
        txtTo.Text = ""
        lblFromAmt.Text = ""
        lblToAmt.Text = ""
        creditfrom = 0 : creditTo = 0 : clientFrom = 0 : clientTo = 0 : hsefrom = 0 : hseTo = 0
        btnTransfer.Enabled = False
    End Sub

    ''' <summary>
    ''' Only unchecking resets. Because transfer is False after a reset, the first click after
    ''' checking fills the from side.
    ''' </summary>
    Private Sub chkTransfer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTransfer.CheckedChanged
        If chkTransfer.Checked = False Then
            Call resetTransfer()
            transfer = False
        End If
    End Sub

    ''' <summary>
    ''' pnlMain stays disabled until a row of the new client's credits is clicked.
    ''' </summary>
    Private Sub cboClient_SelectionChangeCommitted_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClient.SelectionChangeCommitted
        lblClientNo.Text = ""
        lblCredits.Text = ""
        pnlCredits.Visible = True
        clid = CType(cboClient.SelectedItem, client).clientid
        pnlMain.Enabled = False
        loadclientcredit()
    End Sub

    ''' <summary>
    ''' KeyUp runs after the selection has moved, so moving with the arrow keys updates the fields
    ''' just as a click does.
    ''' </summary>
    Private Sub lvCredits_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvCredits.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvCredits_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The ids are zeroed first, so a failed cast further down leaves them at 0.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            CrAccountID = 0
            CrAccountItemID = 0
            CraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = CShort(CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId)
            CrAccountItemID = CShort(CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId)
            AccountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName
            Dim cb As New loadsticombos

            ' Checking and Savings items are matched by name, ignoring case. Each loads its banks,
            ' takes the first bank's id and shows the cheque panel, which makes save require a
            ' cheque number.
            If AccountItemName.ToUpper = "Checking Account".ToUpper Then
                cb.loadCheckingbanks(cboCashBank, CurrencyId, CrAccountID, CrAccountItemID)
                checkBankID = CShort(CType(cboCashBank.SelectedItem, bank).bankid)
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToUpper = "Savings Account".ToUpper Then

                cb.loadSavingsbanks(cboCashBank, CurrencyId)
                checkBankID = CShort(CType(cboCashBank.SelectedItem, bank).bankid)
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf AccountItemName.Contains("Cash") Or AccountName.Contains("Cash") Then
                Call cashBalance()

                pnlCashInHand.Visible = True
                pnlCheque.Visible = False
            Else
                ' Any other account has no bank, so checkBankID becomes 0 and panel visibility is
                ' left unchanged.
                cboCashBank.DataSource = Nothing
                cboCashBank.Items.Clear()
                cboCashBank.Enabled = False
                checkBankID = 0
            End If
            btnAdd.Enabled = True
            ' Prefers the item name and falls back to the account name when the item name is
            ' blank.
            If AccountItemName.Length > 0 Then CrAccountName = AccountItemName Else CrAccountName = AccountName
        Catch ex As Exception
            ' Reached when, for example, no bank is selected after loading; the ids are cleared
            ' and btnAdd is disabled.
            CrAccountID = 0
            CrAccountItemID = 0
            checkBankID = 0
            CrAccountName = ""
            btnAdd.Enabled = False
        End Try
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            ' The transfer-from accounts and the chosen client's credits are reloaded for the new
            ' currency here, and refund entry waits for a row to be clicked again.
            CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
            Call loadTransferFrom()
            pnlMain.Enabled = False
            ' With clid at 0 the unfiltered list is kept, since creditList takes no currency.
            If clid <> 0 Then loadclientcredit()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged

    End Sub
End Class
