' Ties the payment form to house bills of lading, client discounts and debit notes, keeping shared
' form state in fields such as hse, clid, HseFound, debitNId, InvoiceId and the debit account IDs.
' A house lookup by bill-of-lading text takes the consignee as the paying client and switches
' between the not-found and client-name panels. Clicking a debit note forces account mode, stores
' its id and calls debitInvoices. When exactly one invoice comes back, debitInvoices copies that
' invoice's columns into the amount labels and IDs, then computes its discounts and credits. The
' cash, transfer and bank combos set the debit account fields that the payment step later uses.
' Many handlers end in an empty Catch, so a failing step leaves the form as far as it got.
Imports System.Drawing.Printing
Imports System
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports LansaVex


Partial Public Class AcceptPayment
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on LostFocus and looks the house up into a local object, so the form-wide hse is not
    ''' changed. A result whose oceanmaster is Nothing counts as not found. Empty text does nothing,
    ''' and the amount paid box stays disabled whichever way the lookup goes.
    ''' </summary>
    Private Sub txtHouseBL_Enter(sender As Object, e As EventArgs) Handles txtHouseBL.LostFocus
        If txtHouseBL.Text.Length > 0 Then
            Dim house As New norrarix
            house = house.selectHouseByHseLading(txtHouseBL.Text)
            If house.oceanmaster Is Nothing Then
                pnlHouseNotFound.Visible = True
                txtHouseBL.Focus()
                txtAmountPaid.Enabled = False
                pnlClientname.Visible = False
                HseFound = False
            Else
                ' Shows the consignee as name followed by the client number in brackets. The clid
                ' set here is the client that ClientDBNote later loads debit notes for.
                txtClientName.Text = house.consignee.name & " [" & house.consignee.clientnumber & " ]"
                clid = house.consignee.clientid
                pnlClientname.Visible = True
                pnlHouseNotFound.Visible = False
                txtAmountPaid.Enabled = False
                HseFound = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs only on the Enter key. It does the same lookup as the LostFocus handler, but stores the
    ''' result in the form-wide hse and moves focus to the amount box when the house is found.
    ''' </summary>
    Private Sub txtHouseBL_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHouseBL.KeyUp
        If e.KeyCode = Keys.Enter Then

            If txtHouseBL.Text.Length > 0 Then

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

        End If
    End Sub


    Private Sub lnkCustomerCredits_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkCustomerCredits.LinkClicked
        ClientRefunds.ShowDialog()

    End Sub

    ''' <summary>
    ''' Returns the open discount total for the given client. It resets discounttotal to 0 but never
    ''' fills it. On an exception the function returns Decimal's default of 0.
    ''' </summary>
    Function totaldiscounts(vClientID As Integer) As Decimal
        Try
            Dim discs As New clientdiscount
            discounttotal = 0
            discs.myclient = New client(vClientID)
            discs = discs.selecttotalopendiscounts1
            totaldiscounts = discs.discountamount
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Sums the discounts for the invoice in the form-wide InvoiceId, so InvoiceId must be set
    ''' first. The result is written to lblInvoiceDiscount, whose TextChanged handler then shows or
    ''' hides it. If the lookup fails, invoicediscount is left at 0 and the label keeps its old
    ''' text.
    ''' </summary>
    Private Sub totalinvoicediscounts()


        Try
            Dim discs As New clientdiscount
            invoicediscount = 0

            discs.invoice = New clientinvoice(InvoiceId)
            discs = discs.selecttotalinvoicediscounts

            invoicediscount = discs.discountamount

            lblInvoiceDiscount.Text = invoicediscount

        Catch ex As Exception


        End Try

    End Sub


    ''' <summary>
    ''' The label text is converted to a number for the comparison, so text such as "0" or "0.00"
    ''' hides both the value and its caption Label23.
    ''' </summary>
    Private Sub lblInvoiceDiscount_TextChanged(sender As Object, e As EventArgs) Handles lblInvoiceDiscount.TextChanged

        If lblInvoiceDiscount.Text = 0 Then
            Label23.Visible = False
            lblInvoiceDiscount.Visible = False

        Else

            Label23.Visible = True
            lblInvoiceDiscount.Visible = True


        End If


    End Sub

    ''' <summary>
    ''' Applies the same zero test to the total discount and its caption Label25.
    ''' </summary>
    Private Sub lblTotalDiscount_TextChanged(sender As Object, e As EventArgs) Handles lblTotalDiscount.TextChanged
        If lblTotalDiscount.Text = 0 Then
            lblTotalDiscount.Visible = False
            Label25.Visible = False
        Else


            lblTotalDiscount.Visible = True
            Label25.Visible = True


        End If


    End Sub

    Private Sub lblAmountDue_TextChanged(sender As Object, e As EventArgs) Handles lblAmountDue.TextChanged

        Try


        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Account, deposit and withholding modes exclude one another, so the other two boxes are
    ''' cleared first. At least one client must be checked. Otherwise the box unchecks itself, which
    ''' runs this handler again with Checked False, and that second run exits at the same test.
    ''' </summary>
    Private Sub chkbxAccount_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAccount.CheckedChanged
        chkboxDeposit.Checked = False
        chkbxWithholdingInvoices.Checked = False
        If lvClients.CheckedItems.Count = 0 Then
            If chkbxAccount.Checked Then
                MsgBox("Please Select Clients")
                chkbxAccount.Checked = False
            End If
            Exit Sub
        End If

        If chkbxAccount.Checked Then
            chkbxSelectInvoices.Visible = True
            lvInvoiceList.UncheckAll()
            lblAmountDue.Text = lblTotalInvDue.Text
            pnlInvAmount.Visible = False
            lblAmountDue.Text = 0
            pnlAmountDue.Visible = False
            txtPayNotes.Visible = True
            lblPaymentNotes.Visible = True

        Else

            chkbxSelectInvoices.Checked = False
            chkbxSelectInvoices.Visible = False
            lvInvoiceList.UncheckAll()
            lblAmountDue.Text = 0
            txtPayNotes.Visible = True
            lblPaymentNotes.Visible = True
        End If


        Try

            pnlMain.Enabled = True
            If chkbxAccount.Checked Then
                Me.Text = "Client Payment on Account"
                pnlAmountpaid.Visible = False
                pnlPaymode.Visible = True
                lblClientNo.Visible = False
                txtAmountPaid.Enabled = True
                pnlChange.Visible = False
                txtChange.Text = 0
                txtAmountPaid.Text = ""
                ErrorProvider1.SetError(txtAmountPaid, "")
                pnlAmountDue.Visible = False
                pnlHouseBL.Visible = False
                lblPayMode.Visible = False
                lblCredits.Text = 0
                lblPreviouscredit.Text = 0
                ' When deposits exceed the total invoice due, the payment becomes a deposit
                ' application with nothing new paid. For example, deposits of 500 against 300 due
                ' give "Apply Deposit Payment" and 0. Non-numeric label text makes CDec throw, and
                ' the Catch then skips the remaining steps.
                If CDec(lblDeposits.Text) > CDec(lblTotalInvDue.Text) Then
                    btnAdd.Text = "Apply Deposit Payment"
                    txtAmountPaid.Text = 0
                End If
            Else
                cboClient.Visible = True
                lblCboClientName.Visible = True
                pnlClientname.Visible = False
                pnlHouseBL.Visible = False
            End If

            If chkbxAccount.Checked Then
                pnlPrevoiuscredits.Visible = False
                pnlAmountDue.Visible = False
            Else
                ' Leaving account mode reloads the client list.
                loadclients()
            End If


            If chkboxDeposit.Checked Then
                lblAmountDue.Text = ""
                pnlAmountDue.Visible = False
                pnlAmtToPay.Visible = False

            Else

            End If
            If cboClient.Text = "" And chkboxDeposit.Checked Then
                lblCredits.Text = 0
                txtAmountPaid.Text = ""
            Else

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fills lvDebitNotes with the debit notes of client clid. The columns are id, amount, amount
    ''' paid, amount due and client id. Each row's Tag holds its debitnote object, and the loop
    ''' reuses objRev as its variable. An empty result leaves the list cleared.
    ''' </summary>
    Private Sub ClientDBNote()

        Dim objRev As New debitnote

        Dim myclient As New client(clid)
        lvDebitNotes.Items.Clear()
        Try
            objRev.client = myclient
            Dim dr As ArrayList = objRev.selectdebitnote
            If dr.Count = 0 Then
                Exit Sub
            Else
                For Each objRev In dr

                    Dim lvItem As New ListViewItem(objRev.debitnoteid)

                    lvItem.SubItems.Add(objRev.debitnoteamount.ToString)

                    lvItem.SubItems.Add(objRev.totalamountpaid)
                    lvItem.SubItems.Add(objRev.amoundue)
                    lvItem.SubItems.Add(objRev.client.clientid)
                    lvItem.Tag = objRev
                    lvDebitNotes.Items.Add(lvItem)


                Next
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Setting account mode runs its handler first, and that handler can uncheck it again when no
    ''' client is checked. With no row selected, SelectedItems(0) throws and the Catch skips
    ''' loading. Otherwise the first column, the debit note id, becomes debitNId.
    ''' </summary>
    Private Sub lvDebitNotes_Click(sender As Object, e As EventArgs) Handles lvDebitNotes.Click
        chkbxAccount.Checked = True
        Try


            Dim lvItem As ListViewItem = Me.lvDebitNotes.SelectedItems(0)
            debitNId = lvItem.Text
            lvItem = Nothing
            debitInvoices()
            txtAmountPaid.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lists the invoices behind debit note debitNId in lvInvoices. Any invoice with an amount of 0
    ''' stops the loop with a message, leaving the rows added so far. Only when a single invoice is
    ''' listed are the payment fields filled from it.
    ''' </summary>
    Private Sub debitInvoices()

        Try
            Cursor.Current = Cursors.WaitCursor
            Dim clientinv As New clientinvoice

            Dim discs As New clientdiscount
            Dim totallinedisc As Decimal = 0
            Dim invoicelist As ArrayList

            lblTotalDue.Text = 0

            invoicelist = clientinv.selectDBInvoiceList(debitNId)
            lvInvoices.Items.Clear()


            For Each inv As clientinvoice In invoicelist
                If inv.invoiceamount = 0 Then
                    lblMessage.Text = "This client has not been invoiced"
                    Exit Sub
                End If


                Dim lvItem As New ListViewItem(inv.invoicenumber)

                With lvItem.SubItems

                    ' Discounts are looked up per invoice by clientinvoiceid. The fourth column
                    ' shows amount paid less those discounts, so 150 paid with 20 discount shows
                    ' 130.
                    discs = discs.selecttotalinvoicediscounts(inv.clientinvoiceid)

                    .Add(inv.norrarix.billoflading)
                    .Add(inv.invoiceamount)
                    .Add(inv.amoundue)
                    .Add(inv.totalamountpaid - discs.discountamount)
                    .Add(inv.invoicedate)
                    .Add(inv.invoicestatus)
                    .Add(inv.clientinvoiceid)
                    .Add(inv.norrarix.norrarixid)
                    .Add(inv.notes)
                End With
                ' Each row overwrites lblTotalDue with TotalDue plus that invoice's due and its
                ' discount. For example, TotalDue 0, due 200 and discount 20 give 220.
                lblTotalDue.Text = TotalDue + inv.amoundue + discs.discountamount
                lvInvoices.Items.Add(lvItem)

            Next
            ' With zero or several rows, the amount labels and IDs are left as they were.
            If lvInvoices.Items.Count = 1 Then
                Dim lvItem As ListViewItem = lvInvoices.Items(0)

                ' Subitem indexes follow the Add order above: 2 invoice amount, 3 amount due, 4
                ' paid less discount, 7 clientinvoiceid, 8 norrarixid, 9 notes.
                lblAmountDue.Text = lvItem.SubItems(3).Text
                lblOldAmountdue.Text = lvItem.SubItems(3).Text
                lblAmountPaid.Text = lvItem.SubItems(4).Text
                txtNotes.Text = lvItem.SubItems(9).Text
                InvoiceId = lvItem.SubItems(7).Text
                invid = lvItem.SubItems(7).Text
                lblInvoiceNo.Text = lvItem.SubItems(7).Text
                HouseID = lvItem.SubItems(8).Text
                lblInvoiceAmount.Text = lvItem.SubItems(2).Text
                lvItem = Nothing


                ' totalinvoicediscounts reads InvoiceId, so it has to run after the assignments
                ' above.
                totalinvoicediscounts()
                loadclienthousecredits()
                managecredit()

                ' The label text is converted for the numeric comparison, so any amount already
                ' paid shows the amount-paid panel.
                If lblAmountPaid.Text > 0 Then
                    pnlAmountpaid.Visible = True
                End If
                pnlMain.Enabled = True
                ' Visibility is set directly here because TextChanged fires only when the text
                ' actually changes. A label already at 0 would otherwise keep its previous
                ' visibility.
                If lblTotalDiscount.Text = 0 Then
                    lblTotalDiscount.Visible = False
                    Label25.Visible = False
                Else


                    lblTotalDiscount.Visible = True
                    Label25.Visible = True


                End If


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

        End Try

    End Sub

    ''' <summary>
    ''' Checking loads the client's debit notes and makes sure the hide box does not hide them.
    ''' Unchecking clears the notes, debitNId and the invoice list, so a later click starts from
    ''' nothing.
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
    ''' Only toggles the panel; the loaded debit notes and debitNId are kept.
    ''' </summary>
    Private Sub chkbxHideDB_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxHideDB.CheckedChanged

        If chkbxHideDB.Checked Then
            pnlDebitNote.Visible = False
        Else
            pnlDebitNote.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the new entry dialog modally; nothing is read back from it here.
    ''' </summary>
    Private Sub btnNewBL_Click(sender As Object, e As EventArgs) Handles btnNewBL.Click
        Dim Input As New NewEntry

        Input.ShowDialog()
    End Sub

    ''' <summary>
    ''' With text, this does the same lookup into hse as the Enter key. With an empty box, it opens
    ''' the current shipment dialog instead.
    ''' </summary>
    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click

        If txtHouseBL.Text.Length > 0 Then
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
        Else

            UICurrentShipment.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' Resets both payment panels and the debit IDs, then takes the account type, exchange rate,
    ''' currency and IDs from the selected account item. An empty item name falls back to the
    ''' account name.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try

            pnlCashInHand.Visible = False
            pnlCheque.Visible = False
            txtAmountPaid.Enabled = True
            DrAccountID = 0
            DrAccountItemID = 0
            DraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            txtDrForexRate.Text = CType(cboCashTransfer.SelectedItem, accountItem).Account.Currency.exchangerate
            DrCurId = CType(cboCashTransfer.SelectedItem, accountItem).Account.Currency.freightcurrencyid
            DrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            DrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            accountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName

            Dim sticombos As New loadsticombos
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If
            ' The bank test comes first, so an account named "Cash at Bank" gets the cheque panel.
            ' A name matching neither test leaves both panels hidden.
            If accountItemName.ToUpper.Contains("CHECKING") = True Or AccountName.ToUpper.Contains("BANK") = True Or DraccType.ToLower.Contains("bank") = True Or accountItemName.ToLower.Contains("bank") = True Then
                ' Loads the checking banks for CurrencyId and the chosen account and item into
                ' cboCashBank.
                sticombos.loadCheckingbanks(cboCashBank, CurrencyId, DrAccountID, DrAccountItemID)

                ' Cleared first, so with no bank selected the failed cast leaves 0 for the Catch below.
                bankID = 0
                bankID = CType(cboCashBank.SelectedItem, bank).bankid
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False

            ElseIf accountItemName.ToLower = "Cash".ToLower Or AccountName.ToLower.Contains("cash") = True Then
                ' Cash accounts show the cash-in-hand panel after cashBalance runs.
                cashBalance()
                pnlCashInHand.Visible = True
                pnlCheque.Visible = False
            End If

        Catch ex As Exception
            ' The messages appear only for Checking or Savings item names with no bank picked. Any
            ' other failure is silent and can leave the debit fields partly set.
            If accountItemName.ToLower = "Checking Account".ToLower And bankID = 0 Then
                MsgBox("No Checking Account in system, please set one up")
            End If
            If accountItemName.ToLower = "Savings Account".ToLower And bankID = 0 Then
                MsgBox("No Savings Account in system, please set one up")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Once a client name is filled, the house bill panel is hidden.
    ''' </summary>
    Private Sub txtClientName_TextChanged(sender As Object, e As EventArgs) Handles txtClientName.TextChanged
        If txtClientName.Text.Length > 0 Then
            pnlHouseBL.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' bankID keeps its previous value when the combo text is empty. The amount box is enabled only
    ''' for a positive bank id.
    ''' </summary>
    Private Sub cboCashBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashBank.SelectedIndexChanged

        Try

            If cboCashBank.Text IsNot "" Then
                bankID = CType(cboCashBank.SelectedItem, bank).bankid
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
    ''' Any edit to the cheque number enables the amount box.
    ''' </summary>
    Private Sub txtChequeNo_TextChanged(sender As Object, e As EventArgs) Handles txtChequeNo.TextChanged
        txtAmountPaid.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the box, along with the LostFocus handler above, but this one updates
    ''' the form-wide hse.
    ''' </summary>
    Private Sub txtHouseBL_Leave(sender As Object, e As EventArgs) Handles txtHouseBL.Leave

        Try

            ' Looks up only in deposit mode when no house is loaded yet (norrarixid 0), so a
            ' house already found by Enter or the select button is kept.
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
    ''' clid ends up as the last client in CheckedObjects. Any checked client fills the multi-client
    ''' view, and unchecking the last one clears the form through cleaner.
    ''' </summary>
    Private Sub lvClients_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvClients.ItemChecked
        For Each mClient As client In lvClients.CheckedObjects
            clid = mClient.clientid
        Next

        If lvClients.CheckedItems.Count > 0 Then
            fillMultiClient()
        ElseIf lvClients.CheckedItems.Count = 0 Then
            cleaner()
        End If
    End Sub

    ''' <summary>
    ''' Reloads the client list through LoadClients1.
    ''' </summary>
    Private Sub lnkClients_LinkClicked(sender As Object, e As EventArgs) Handles lnkClients.LinkClicked
        LoadClients1()
    End Sub
End Class
