' Handles the debit-note and multi-client parts of the payment form. It lists a client's debit
' notes, loads the invoices of a chosen note, takes the debit account and bank from the
' cash/transfer combo, looks up a house bill of lading to find its consignee, and totals credits
' and balances over every checked client. Form fields pass state between handlers: clid is set by
' the house lookups and the client checklist and read by ClientDBNote, and debitNId is set by a
' debit-note click and read by debitInvoices. fillMultiClient is the common refresh, re-run after
' each checklist change and after each withholding-tax apply or reverse.
Partial Public Class AcceptPaymentMulti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds lvDebitNotes for the client in clid. The list is cleared before the query, so an
    ''' empty result or a failing query leaves it empty. Each row shows id, amount, total paid,
    ''' amount due and client id.
    ''' </summary>
    Private Sub ClientDBNote()

        Dim dbnotes As ArrayList
        Dim debitktapp As New LansaVex.debitnote
        ' clid must already hold the wanted client, set by a house lookup or the client checklist,
        ' before this runs.
        Dim clientapp As New LansaVex.client(clid)

        lvDebitNotes.Items.Clear()
        Try

            debitktapp.client = clientapp
            dbnotes = debitktapp.selectdebitnote

            If dbnotes.Count = 0 Then Exit Sub

            Dim dk As LansaVex.debitnote

            For Each dk In dbnotes

                Dim itemList As New ListViewItem(dk.debitnoteid)
                itemList.SubItems.Add(dk.debitnoteamount.ToString())
                itemList.SubItems.Add(dk.totalamountpaid)
                itemList.SubItems.Add(dk.amoundue)
                itemList.SubItems.Add(dk.client.clientid)
                ' Tag holds the debitnote object itself; lvDebitNotes_Click reads only the row
                ' text, the debit note id.
                itemList.Tag = dk
                lvDebitNotes.Items.Add(itemList)

            Next

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' chkbxAccount is checked even when nothing is selected. With no selected row,
    ''' SelectedItems(0) throws, the exception is ignored, and debitInvoices does not run.
    ''' </summary>
    Private Sub lvDebitNotes_Click(sender As Object, e As EventArgs) Handles lvDebitNotes.Click

        chkbxAccount.Checked = True

        Try

            With lvDebitNotes.SelectedItems(0)

                debitNId = .Text


                debitInvoices()

                txtAmountPaid.Enabled = False

            End With

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Fills lvInvoices with the invoices of debit note debitNId. When exactly one invoice is
    ''' listed, it copies that row into the payment labels and runs the discount, credit and
    ''' currency steps. Sub-item indexes below follow the Add order: 0 invoice number, 1 bill of
    ''' lading, 2 invoice amount, 3 amount due, 4 paid net of discounts, 5 date, 6 status, 7 invoice
    ''' id, 8 norrarix id, 9 notes.
    ''' </summary>
    Private Sub debitInvoices()

        Try
            Cursor.Current = Cursors.WaitCursor

            Dim clientinvoicet As New LansaVex.clientinvoice
            Dim clientdiscountapp As New LansaVex.clientdiscount
            Dim totaldiscountlb As Decimal = 0
            Dim selectclientinvoicelist As ArrayList

            selectclientinvoicelist = clientinvoicet.selectDBInvoiceList(debitNId)

            lvInvoices.Items.Clear()

            For Each inv As LansaVex.clientinvoice In selectclientinvoicelist


                If inv.invoiceamount = 0.0 Then ' if it invoice amount is 0 meaning it has not been invoiced

                    ' Exiting here stops at the first zero-amount invoice. Rows added before it
                    ' stay in the list, and the single-invoice step is skipped.
                    lblMessage.Text = "This client has not been invoiced"
                    Exit Sub

                Else ' this is where is has been invoice

                    Dim itemList As New ListViewItem(inv.invoicenumber)

                    With itemList.SubItems

                        ' Discounts are read per invoice and taken off the paid total. For
                        ' example, 500 paid with a 50 discount shows 450 in column 4.
                        clientdiscountapp = clientdiscountapp.selecttotalinvoicediscounts(inv.clientinvoiceid)
                        .Add(inv.norrarix.billoflading)
                        .Add(inv.invoiceamount)
                        .Add(inv.amoundue)
                        .Add(inv.totalamountpaid - clientdiscountapp.discountamount)
                        .Add(inv.invoicedate)
                        .Add(inv.invoicestatus)
                        .Add(inv.clientinvoiceid)
                        .Add(inv.norrarix.norrarixid)
                        .Add(inv.notes)
                    End With

                    lvInvoices.Items.Add(itemList)

                End If


            Next

            ' With no invoices or with several, none of the labels below change.
            If lvInvoices.Items.Count = 1 Then

                With lvInvoices.Items(0)

                    ' Amount to receive and amount due both come from column 3, the invoice's
                    ' amount due. Amount paid comes from column 4, which is already net of
                    ' discounts.
                    lblAmountToReceive.Text = .SubItems(3).Text
                    lblAmountdue.Text = .SubItems(3).Text
                    lblAmountPaid.Text = .SubItems(4).Text
                    txtNotes.Text = .SubItems(9).Text
                    ' InvoiceId and invid both take column 7, the clientinvoiceid, and HouseID
                    ' below takes column 8, the norrarix id.
                    InvoiceId = .SubItems(7).Text
                    invid = .SubItems(7).Text

                    lblInvoiceNo.Text = .SubItems(0).Text
                    HouseID = .SubItems(8).Text
                    lblInvoiceAmount.Text = .SubItems(2).Text ' selects th total amount of the invoice both paid and unpaid
                End With

                ' this totals up ALL the discountes made on that invoice
                totalinvoicediscounts()
                managecredit()

                ' The label text is compared with 0 by implicit conversion. Non-numeric text
                ' throws into the Catch, which shows the message.
                If lblAmountPaid.Text > 0 Then

                    pnlAmountpaid.Visible = True

                End If

                pnlMain.Enabled = True

                ' Label23 is shown or hidden together with the discount value.
                If lblInvoiceDiscount.Text = 0 Then
                    Label23.Visible = False
                    lblInvoiceDiscount.Visible = False
                Else
                    Label23.Visible = True
                    lblInvoiceDiscount.Visible = True
                End If

                loadInvoiceCurrency()

                Cursor.Current = Cursors.Default

            End If

        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Checking loads the client's debit notes and shows the panel, also clearing chkbxHideDB.
    ''' Unchecking empties both lists and resets debitNId to 0.
    ''' </summary>
    Private Sub chkbxDebitNote_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxDebitNote.CheckedChanged

        If chkbxDebitNote.Checked Then
            ClientDBNote()
            chkbxHideDB.Checked = False
            pnlDebitNote.Visible = True
        Else
            lvDebitNotes.Items.Clear()
            debitNId = 0
            lvInvoices.Items.Clear()
            pnlDebitNote.Visible = False
        End If


    End Sub


    ''' <summary>
    ''' Only toggles visibility; the loaded debit notes stay in the list.
    ''' </summary>
    Private Sub chkbxHideDB_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxHideDB.CheckedChanged
        If chkbxHideDB.Checked Then
            pnlDebitNote.Visible = False
        Else
            pnlDebitNote.Visible = True
        End If
    End Sub

    Private Sub btnNewBL_Click(sender As Object, e As EventArgs)
        Dim nb As New NewEntry
        nb.ShowDialog()
    End Sub

    ''' <summary>
    ''' A non-empty box looks the house up by bill of lading, and a house whose oceanmaster is
    ''' Nothing counts as not found. An empty box opens UICurrentShipment as a dialog instead.
    ''' </summary>
    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs)

        If txtHouseBL.Text.Length > 0 Then


            hse = hse.selectHouseByHseLading(txtHouseBL.Text)

            If hse.oceanmaster Is Nothing Then

                pnlHouseNotFound.Visible = True
                txtHouseBL.Focus()
                txtAmountPaid.Enabled = False
                pnlClientname.Visible = False
                HseFound = False

            Else

                ' On a match, clid becomes the consignee's client id, which later debit-note loads
                ' use. txtAmountPaid stays disabled until an account choice, a bank with id above
                ' 0, or a cheque-number edit enables it.
                txtClientName.Text = hse.consignee.name & " [" & hse.consignee.clientnumber & " ]"
                clid = hse.consignee.clientid
                pnlClientname.Visible = True
                pnlHouseNotFound.Visible = False
                txtAmountPaid.Enabled = False
                txtAmountPaid.Focus()
                HseFound = True

            End If


        Else ' launch the ui current shipment, if the field is empt

            UICurrentShipment.ShowDialog()

        End If


    End Sub

    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged

        'Except for the credit account name, these drAccountID, DrAccountItemID and other fields are used to make the debit entry
        'We need account item name to determine where the debit entry will take place
        Try


            ' Both panels are hidden and the debit ids zeroed first. A failing cast below then
            ' leaves the ids at 0 rather than those of the previous item.
            pnlCashInHand.Visible = False
            pnlCheque.Visible = False
            txtAmountPaid.Enabled = True

            DrAccountID = 0
            DrAccountItemID = 0

            ' Each value is read from the selected accountItem and its Account and Currency. A
            ' non-accountItem selection throws at the cast and goes to the Catch.
            DraccType = DirectCast(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountType
            txtDrForexRate.Text = DirectCast(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.Currency.exchangerate
            DrCurId = DirectCast(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.Currency.freightcurrencyid
            DrAccountID = DirectCast(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountId
            DrAccountItemID = DirectCast(cboCashTransfer.SelectedItem, LansaVex.accountItem).AccountItemId

            accountItemName = DirectCast(cboCashTransfer.SelectedItem, LansaVex.accountItem).AccountItemName
            AccountName = DirectCast(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountName
            Dim cb As New loadsticombos

            If accountItemName.Length > 0 Then ' if the ote accont item name is anything other than blank
                accountItemName = accountItemName
            Else
                accountItemName = AccountName ' if the account item name is blank, that fills it with othe account name
            End If ' all this is used to check if the account name or item name is either cashtranser or cheque account

            ' The bank branch wins when any test matches, and Or evaluates every test. For
            ' example, a blank item on an account named "Cash Account" falls back to that name,
            ' contains "account", and so takes the cheque path. An item named "Cash" reaches the
            ' next branch only if no bank test matches.
            If accountItemName.ToLower.Equals("Checking Account".ToLower) Or AccountName.ToUpper.Contains("BANK") Or DraccType.ToLower.Contains("bank") _
                  Or accountItemName.ToUpper.Contains("BANK") Or accountItemName.ToLower.Contains("account") Then

                'For bank accounts (everything that has BANK), meaning that a cheque accont is being used for payment, the credit account name would be selected from the bank combo 
                cb.loadCheckingbanks(cboCashBank, CurrencyId, DrAccountID, DrAccountItemID)
                ' bankID takes the bank that loads first into the combo. It is cleared first, so if
                ' nothing loads, bankID stays 0 and the failure is passed on to the warnings below.
                bankID = 0
                ' If loadCheckingbanks put nothing in the combo, SelectedItem is Nothing and
                ' reading bankid throws, so the Catch runs with bankID still 0.
                bankID = DirectCast(cboCashBank.SelectedItem, LansaVex.bank).bankid

                pnlCheque.Visible = True ' if the accou item or account name used is a bank loadin cash account etc, the cheque panel would be made visible

                pnlCashInHand.Visible = False


            ElseIf accountItemName.ToLower.Equals("Cash".ToLower) Or AccountName.ToLower.Contains("cash") Then

                ' The cash-in-hand panel keeps the hidden state from the reset above. For names
                ' matching neither branch, both panels stay hidden and only the debit fields are
                ' set.
                pnlCheque.Visible = False ' if the cash account is used, this is not visible
            End If

        Catch ex As Exception

            ' Warnings appear only for the exact item names Checking Account and Savings Account
            ' with no bank found; any other failure passes without a message.
            If accountItemName.ToLower.Equals("Checking Account".ToLower) And bankID = 0 Then
                MsgBox("No Checking Account in system, please set one up")
            ElseIf accountItemName.ToLower.Equals("Savings Account".ToLower) And bankID = 0 Then
                MsgBox("No Savings Account in system, please set one up")
            End If

        End Try


    End Sub

    Private Sub txtClientName_TextChanged(sender As Object, e As EventArgs) Handles txtClientName.TextChanged

        If txtClientName.Text.Length > 0 Then

        End If

    End Sub

    ''' <summary>
    ''' bankID takes the selected bank's id. The amount box is enabled once bankID is above 0 and is
    ''' never disabled here.
    ''' </summary>
    Private Sub cboCashBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashBank.SelectedIndexChanged
        Try
            If Not cboCashBank.Text Is "" Then
                bankID = DirectCast(cboCashBank.SelectedItem, LansaVex.bank).bankid
            End If

            If bankID > 0 Then
                txtAmountPaid.Enabled = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Any edit of the cheque number, even clearing it, enables the amount box.
    ''' </summary>
    Private Sub txtChequeNo_TextChanged(sender As Object, e As EventArgs) Handles txtChequeNo.TextChanged
        txtAmountPaid.Enabled = True
    End Sub

    ''' <summary>
    ''' Leaving the box repeats the house lookup only for deposits, and only while hse has
    ''' norrarixid 0, so a house already found is not fetched again. And does not short-circuit, so
    ''' all three tests are read each time.
    ''' </summary>
    Private Sub txtHouseBL_Leave(sender As Object, e As EventArgs) Handles txtHouseBL.Leave

        Try
            If txtHouseBL.Text.Length > 0 And chkboxDeposit.Checked And hse.norrarixid = 0 Then


                hse = hse.selectHouseByHseLading(txtHouseBL.Text)

                If hse.oceanmaster Is Nothing Then

                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    txtAmountPaid.Enabled = False
                    pnlClientname.Visible = False
                    HseFound = False

                Else

                    txtClientName.Text = hse.consignee.name & " [" & hse.consignee.clientnumber & " ]"
                    clid = hse.consignee.clientid
                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                    txtAmountPaid.Enabled = False
                    txtAmountPaid.Focus()
                    HseFound = True

                End If

            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' clid ends as the id of the last client in CheckedObjects order. Any checked client triggers
    ''' a full fillMultiClient, and none triggers cleaner.
    ''' </summary>
    Private Sub lvClients_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvClients.ItemChecked

        For Each cl As LansaVex.client In lvClients.CheckedObjects

            clid = cl.clientid

        Next

        If lvClients.CheckedItems.Count > 0 Then
            fillMultiClient()
        ElseIf lvClients.CheckedItems.Count = 0 Then
            cleaner()
        End If

    End Sub

    Private Sub lnkClients_LinkClicked(sender As Object, e As EventArgs) Handles lnkClients.LinkClicked
        LoadClients1()
    End Sub

    ''' <summary>
    ''' After a Yes, applies the typed WHT amount to each selected invoice in lvInvoiceList. Each
    ''' invoice is rebuilt as a new clientinvoice carrying its id, the WHT amount, its client, the
    ''' current user and the paid date. ApplyWHT gets the WHT and credit account fields,
    ''' txtBillCurRate and CurrencyId. fillMultiClient runs after every invoice, not once at the
    ''' end.
    ''' </summary>
    Private Sub ApplyMultiWithholdingTax()
        If txtWHTAmount.Text Is String.Empty Then
            MsgBox("Please enter WHT Amount")
            Return
        End If
        Dim result As MsgBoxResult
        result = MsgBox("Is the WHT Amount and Date Correct?", MsgBoxStyle.YesNo, "WHT")

        If result = MsgBoxResult.Yes Then
            For Each invoice As LansaVex.clientinvoice In lvInvoiceList.SelectedObjects

                With invoice

                    Dim inv As New LansaVex.clientinvoice(.clientinvoiceid, txtWHTAmount.Text, New LansaVex.norrarix(0, New LansaVex.client(.client.clientid)), Nothing, New LansaVex.User(myuserid), "", dtpDatePaid.Value.Date)
                    inv.ApplyWHT(DrAccountID_WHT, DrAccountItemID_WHT, DraccType_WHT, DrAccountName_WHT, CrAccountID, CrAccountItemID, CraccType, CrAccountName, txtBillCurRate.Text, CurrencyId)

                    fillMultiClient()

                End With

            Next

        End If
    End Sub

    ''' <summary>
    ''' Reverses WHT on each selected invoice without asking first. Each rebuilt invoice carries a
    ''' zero amount and no date.
    ''' </summary>
    Private Sub ApplyMultiReverseWithholdingTax()
        For Each invoice As LansaVex.clientinvoice In lvInvoiceList.SelectedObjects

            With invoice

                Dim inv As New LansaVex.clientinvoice(.clientinvoiceid, 0D, New LansaVex.norrarix(0, New LansaVex.client(.client.clientid)), Nothing, New LansaVex.User(myuserid))

                inv.ReverseWHT()

                fillMultiClient()

            End With

        Next
    End Sub

    ''' <summary>
    ''' The lookup starts past three characters and re-runs on every later keystroke. Unlike the
    ''' other two house lookups, this one also stores HseBillOfLading.
    ''' </summary>
    Private Sub txtHouseBL_TextChanged(sender As Object, e As EventArgs) Handles txtHouseBL.TextChanged

        If txtHouseBL.Text.Length > 3 Then

            hse = hse.selectHouseByHseLading(txtHouseBL.Text)

            If hse.oceanmaster Is Nothing Then

                pnlHouseNotFound.Visible = True
                txtHouseBL.Focus()
                txtAmountPaid.Enabled = False
                pnlClientname.Visible = False
                HseFound = False

            Else

                txtClientName.Text = hse.consignee.name & " [" & hse.consignee.clientnumber & " ]"
                HseBillOfLading = hse.billoflading
                clid = hse.consignee.clientid
                pnlClientname.Visible = True
                pnlHouseNotFound.Visible = False
                txtAmountPaid.Enabled = False
                txtAmountPaid.Focus()
                HseFound = True

            End If

        End If

    End Sub

    ''' <summary>
    ''' Past three characters, each edit reloads cboHouseBL's items from its current text.
    ''' </summary>
    Private Sub cboHouseBL_TextChanged(sender As Object, e As EventArgs) Handles cboHouseBL.TextChanged
        If cboHouseBL.Text.Length > 3 Then

            cb.loadNorrarixCombo(cboHouseBL, cboHouseBL.Text)

        End If
    End Sub

    ''' <summary>
    ''' Checking turns the checkboxes on and hides the amount-paid panel; unchecking reverses both.
    ''' Every check is cleared in either case, so no earlier selection carries over.
    ''' </summary>
    Private Sub chkbxSelectInvoices_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxSelectInvoices.CheckedChanged
        Try
            If chkbxSelectInvoices.Checked Then
                lvInvoiceList.CheckBoxes = True
                lvInvoiceList.UncheckAll()
                pnlAmountpaid.Visible = False
            Else
                lvInvoiceList.CheckBoxes = False
                lvInvoiceList.UncheckAll()
                pnlAmountpaid.Visible = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resets the totals, labels and lvInvoiceList. Then, for each checked client, it adds the
    ''' client's credits, loads its invoices in CurrencyId and adds its balance, and at the end
    ''' writes both totals to labels. With the deposit box checked the loop adds nothing, so both
    ''' labels show 0.00.
    ''' </summary>
    Public Sub fillMultiClient()

        lvInvoiceList.Items.Clear()
        lvInvoiceList.ClearObjects()
        TotalBalance = 0D
        TotalDeposits = 0
        TotalCredits = 0D

        Cursor.Current = Cursors.WaitCursor
        lblAmountToReceive.Text = 0
        pnlAmountDue.Visible = False
        lblClientNo.Visible = True
        lblPayMode.Visible = False
        pnlAmtToPay.Visible = True
        txtAmountPaid.Text = ""
        depositpayment = 0D
        discounttotal = 0D

        If chkboxDeposit.Checked Then

            txtAmountPaid.Text = ""
            pnlAmountpaid.Visible = False
            lvInvoices.Items.Clear()

        End If
        ' The wait cursor is reset before the client loop, so it does not cover the loading below.
        Cursor.Current = Cursors.Default

        Try

            For Each cl As LansaVex.client In lvClients.CheckedObjects

                Dim clientapp As New LansaVex.client(cl.clientid)

                If chkboxDeposit.Checked = False Then 'if the deposit checkbox is unchecked
                    ' Credits are summed before loadinvoices and balances after it. For example,
                    ' two clients with credits 100 and 50 and balances 300 and 200 give
                    ' lblDeposits 150.00 and lblCurBal 500.00.
                    TotalCredits += ClCredits(cl.clientid)
                    loadinvoices(cl.clientid, CurrencyId)
                    TotalBalance += ClBalance(cl.clientid)

                    ' Once the list holds more than one row and amount due reads 0, the summary
                    ' labels are zeroed. And evaluates both sides, so non-numeric lblAmountdue
                    ' text throws into the Catch.
                    If lvInvoiceList.Items.Count > 1 And lblAmountdue.Text = 0 Then
                        lblAmountPaid.Text = 0
                        lblAmountToReceive.Text = 0
                        lblAmountdue.Text = 0
                        lblCredits.Text = 0
                        lblPreviouscredit.Text = 0
                    End If


                    pnlAmountDue.Visible = True
                    pnlPrevoiuscredits.Visible = True

                End If

            Next

            ' The invariant culture keeps the comma grouping and the dot decimal fixed, e.g.
            ' 1234.5 shows as 1,234.50 and zero as 0.00.
            lblDeposits.Text = TotalCredits.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
            lblCurBal.Text = TotalBalance.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
