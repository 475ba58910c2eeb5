''' <summary>
''' Records a payment against an open freight-fee invoice and posts it between a debit and a credit
''' ledger account. On load it lists the open fee invoices, reads the local currency and the default
''' freight exchange rate, and fills the debit-account combo. Picking an invoice (by click, by arrow
''' key, or automatically when only one row is listed) copies its columns into the labels and
''' refills the credit-account combo. The two account combos and the bank combo set the Dr*, Cr* and
''' bank fields, which saveinfo hands to addfreightUKAdminFeePayment. As an amount is typed, the
''' remaining due is recomputed, and btnAdd checks for over- and under-payment before saving,
''' reloading the list and enabling the receipt button.
''' </summary>
Public Class frmAcceptUKFreightFees
    Inherits System.Windows.Forms.Form
#Region "variables and objects"

    ''' <summary>
    ''' User object attached as userdetail to every payment this form saves; it is built once per
    ''' form from the module-level myuserid.
    ''' </summary>
    Dim auser As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim chequeFlag As Boolean
    Dim creditFlag As Boolean = False
    Dim invoicetype As String = ""
    ''' <summary>
    ''' Id of the payment saved most recently, set by saveinfo and read by the receipt button.
    ''' </summary>
    Dim paymentid As Integer
    ''' <summary>
    ''' Currency symbol of the selected invoice, written back into lblCurrency whenever a bank is
    ''' picked.
    ''' </summary>
    Dim frCurrency As String

    Dim AccountID As Integer
    Dim crNoteDrAccountID As Short
    Dim crNoteDrAccountItemID As Short = 0
    Dim crNoteOldAmount As Decimal = 0
    Dim crNoteChargeID As Short
    Dim DrAccountName As String = ""
    Dim DraccountItemName As String = ""
    ''' <summary>
    ''' Debit-side account details, filled from the selected cboCashTransfer item and passed
    ''' unchanged to the payment call.
    ''' </summary>
    Dim DrAccountID As Short = 0
    Dim DrAccountItemID As Short = 0
    Dim bankID As Short = 0
    Dim DraccType As String = ""

    Dim CrAccountName As String = ""
    Dim CraccountItemName As String = ""
    ''' <summary>
    ''' Credit-side account details, filled from the selected CboTransferFrom item; checkbankID is
    ''' only ever set to 0 on this form.
    ''' </summary>
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    Dim checkbankID As Short = 0
    Dim CraccType As String = ""
    Dim creditNoteAmt As Decimal = 0
    Dim taxTableID As Short = 0
    Dim tottax As Decimal = 0
    Dim noteID As Integer
    Dim crNoteChargeAmt As Decimal = 0
    Dim crNoteTax As Decimal = 0

    Dim hse As New LansaVex.norrarix
    ''' <summary>
    ''' Freight currency id of the selected invoice, read from list column 11 and put into the saved
    ''' invoice's currency.
    ''' </summary>
    Dim currID As Integer
    Dim bankAccID As Integer
    Dim CurrencyName As String
    Dim invID As Integer
    Dim l As New loadsticombos
    Dim cID As Integer = 0
    Dim cName As String = ""
    Dim searchType As String = ""
    ''' <summary>
    ''' Invoices returned by the last call to selectOpenfreightFesInvoices.
    ''' </summary>
    Dim _ar As ArrayList = Nothing

    ''' <summary>
    ''' Invoice-to-local conversion rate; it stays 1 unless a default freight currency is found on
    ''' load.
    ''' </summary>
    Dim eRate As Decimal = 1
    ''' <summary>
    ''' Id of the local currency, compared with bankCurrID in btnAdd to choose how the over-payment
    ''' limit is computed.
    ''' </summary>
    Dim LocalCurrID As Short
    Dim fBankID As Integer = 0
    ''' <summary>
    ''' Freight currency id of the selected bank; choosing a Cash debit account sets it to 0.
    ''' </summary>
    Dim bankCurrID As Short
#End Region

#Region "methods"
    Public Sub New()
        MyBase.New()
        'This call is required by the designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Keeps the caller's client id and name in cID and cName; the invoice list itself is filled by
    ''' the Load handler.
    ''' </summary>
    Sub New(ByVal pclientid As Integer, ByVal _clientname As String)
        MyBase.New()
        'This call is required by the designer.
        InitializeComponent()
        cID = pclientid
        cName = _clientname
        If lvFreight.Items.Count > 1 Then lblAmountPaid.Text = 0


    End Sub

    ''' <summary>
    ''' Only sets or clears the error icon on txtAmountPaid; its Return leaves this method alone, so
    ''' callers carry on and must do their own empty check.
    ''' </summary>
    Private Sub myerrors()
        If txtAmountPaid.Text = "" Then
            ErrorProvider1.SetError(txtAmountPaid, "Please enter amount paid")
            Return
        Else
            ErrorProvider1.SetError(txtAmountPaid, "")
        End If
    End Sub

    ''' <summary>
    ''' Clears the list and the typed amount and disables Add before reloading, so an amount typed
    ''' for an earlier invoice cannot be saved against the new list.
    ''' </summary>
    Private Sub cboClient_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            searchType = "CLIENT"
            lvFreight.Items.Clear()
            txtAmountPaid.Text = ""
            btnAdd.Enabled = False
            loadfreightinvoices()

            If lvFreight.Items.Count > 1 Then lblAmountPaid.Text = 0


        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' The date in dtpDatePaid becomes the payment date, so a No here stops before any
            ' check or save.
            If MsgBox("Is the date correct? ", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Check Date") = MsgBoxResult.No Then
                Return
            End If
            '''''check for over payment before adding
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

        ' A non-numeric amount makes CDec throw above; the catch ignores it and execution
        ' continues here, where the next CDec on the same text throws again, so nothing is saved.
        myerrors()

        Try
            ' Blank labels are set to 0 so that later CDec calls on them do not throw.
            If lblAmountDue.Text = "" Then lblAmountDue.Text = 0

            If lblAmountPaid.Text = "" Then lblAmountPaid.Text = 0

            ' Blank, "0" and any text that converts to zero, such as "0.00", all stop here with a
            ' message and no save.
            If txtAmountPaid.Text = "" OrElse txtAmountPaid.Text = "0" OrElse CDec(txtAmountPaid.Text) = 0 Then
                lblMessage.Text = "Please enter amount paid"

                Return
            End If
            ' lblOldAmountdue keeps the amount due as loaded from the list (lblAmountDue already has
            ' the typed amount taken off). An amount below it needs a second confirmation before saving.
            If CDec(txtAmountPaid.Text.Trim()) < CDec(lblOldAmountdue.Text) Then
                ' No returns without saving; an amount exactly equal to the original due skips
                ' this prompt and saves at once.
                If MsgBox("Please check amount entered, continue?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Check Amount") = MsgBoxResult.No Then

                Else
                    saveinfo()

                End If

            Else
                saveinfo()

            End If


        Catch ex As Exception
        End Try
    End Sub



    ''' <summary>
    ''' Builds a freight payment from the form and the selected accounts and posts it. On success it
    ''' keeps the new id, enables the receipt, reloads the open invoices, clears the amount fields
    ''' and disables pnlMain until lvFreight_Click enables it again. A Nothing result returns with
    ''' no message, and an exception is shown to the user.
    ''' </summary>
    Private Sub saveinfo()
        myerrors()
        Try
            ' Saves when an invoice id is set or the original due is non-zero; with both zero it
            ' does nothing and shows no message.
            If CDec(invID) <> 0 Or (Convert.ToDouble(CDec(lblOldAmountdue.Text)) <> 0) Then
                Dim fp As New LansaVex.freightpayment
                fp.amountpaid = CDec(txtAmountPaid.Text)
                fp.userdetail = auser
                fp.Amountdue = CDec(lblOldAmountdue.Text)
                fp.datepaid = dtpDatePaid.Value.Date

                ' The payment mode comes from the credit account item name, compared without
                ' regard to case; any other name leaves paymentmode unassigned here.
                If CraccountItemName.ToLower = "Freight Sterling Cash".ToLower Or CraccountItemName.ToLower = "Freight Local Cash".ToLower Then
                    fp.paymentmode = "CASH"
                ElseIf CraccountItemName.ToLower = "Sterling Bank Account".ToLower Or CraccountItemName.ToLower = "Freight Local Account".ToLower Then
                    fp.paymentmode = "CHEQUE"
                End If

                ' Only invID, currID and the currency label text come from the form; the remaining
                ' constructor arguments are fixed zeros, empty strings and Nothing.
                fp.invoice = New LansaVex.freightinvoice(invID, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, New LansaVex.Freight(0, 0, New LansaVex.freightcurrency(currID, "", 0, lblCurrency.Text, Nothing, Nothing, "", ""), Nothing, 0, 0, 0, "", 0, Nothing, 0, 0, 0, 0, "", Nothing, Nothing, 0, 0, 0, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, 0, 0, 0), 0, 0)

                ' The cheque number is whatever is in txtChequeNo, which may be empty for cash
                ' payments.
                Dim chequeno As New LansaVex.chequenumber(0, txtChequeNo.Text, "", Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)

                fp.cheque = chequeno

                Dim item As New LansaVex.freightpayment

                ' The debit side goes with bankID from the bank combo, and the credit side goes
                ' with checkbankID.
                item = fp.addfreightUKAdminFeePayment(bankID, DrAccountID, DrAccountItemID, DraccType, DraccountItemName, checkbankID, CrAccountID, CrAccountItemID, CraccType, CraccountItemName)

                If Not item Is Nothing Then

                    paymentid = item.freightpaymentid
                    btnReceipt.Enabled = True
                    loadfreightinvoices()
                    cleaner()
                    pnlMain.Enabled = False

                Else
                    Return
                End If
            End If
        Catch ex As Exception
            MsgBox("Payment was not saved: " & ex.Message, MsgBoxStyle.Critical, "Payment")
        End Try

    End Sub
    ''' <summary>
    ''' Resets the amount fields and invID so that another save needs a fresh invoice selection;
    ''' lblOldAmountdue, lblInvoiceAmount and the account selections are kept.
    ''' </summary>
    Private Sub cleaner()
        txtAmountPaid.Text = ""
        lblAmountDue.Text = 0
        lblAmountPaid.Text = ""
        invID = "0"
        lblInvoiceNo.Text = "0"
        pnlCheque.Visible = False
        lblCredits.Text = 0
        lblPreviouscredit.Text = 0
    End Sub
    Private Sub btnReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Close()
            Dim R As New UIReceipt(CInt(lblID.Text))
            R.MdiParent = MainForm1
            R.WindowState = FormWindowState.Maximized
            R.Show()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected row into the labels, using the column order from loadfreightinvoices: 3
    ''' charge, 4 paid, 5 due, 8 invoice id, 9 notes, 11 currency id, and the item text for the
    ''' currency symbol. With nothing selected, SelectedItems(0) throws and the catch leaves the
    ''' labels as they were.
    ''' </summary>
    Private Sub lvFreight_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvFreight.Click
        pnlMain.Enabled = True
        creditFlag = True
        Try
            With lvFreight.SelectedItems(0)

                ' Both labels start with the loaded due; lblAmountDue then follows typing while
                ' lblOldAmountdue stays as the limit for the checks in btnAdd.
                lblAmountDue.Text = .SubItems(5).Text
                lblOldAmountdue.Text = .SubItems(5).Text
                lblAmountPaid.Text = .SubItems(4).Text
                txtNotes.Text = .SubItems(9).Text
                invID = CInt(.SubItems(8).Text)
                lblInvoiceNo.Text = .SubItems(8).Text
                lblInvoiceAmount.Text = .SubItems(3).Text
                lblCurrency.Text = .Text
                lblFreightCurrency.Text = .Text
                frCurrency = .Text
                currID = CInt(.SubItems(11).Text)

            End With

            ' Refills the credit-account combo each time an invoice is chosen.
            loadCashTransferFrom()

            ' The already-paid panel is shown only when part of the invoice was paid earlier.
            If lblAmountPaid.Text > 0 Then pnlAmountpaid.Visible = True

            pnlMain.Enabled = True
            pnlAmountDue.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets lblCredits to the first entry returned by selecthousecredits for the client and house
    ''' ids held in lblClientId and lblOHseID, or to 0 when nothing is returned; lblPreviouscredit
    ''' is set to 0 either way.
    ''' </summary>
    Private Sub loadclienthousecredits()
        Try
            Dim clientcredits As New LansaVex.clientcreditpayment(0, Nothing, Nothing, New LansaVex.client(lblClientId.Text, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, Nothing), Nothing, "", Nothing, New LansaVex.norrarix(lblOHseID.Text, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), "")
            Dim ar As ArrayList

            ar = clientcredits.selecthousecredits(1)
            If ar.Count = 0 Then
                lblCredits.Text = 0
                lblPreviouscredit.Text = 0
            Else
                lblCredits.Text = ar.Item(0)
                lblPreviouscredit.Text = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvFreight_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvFreight.KeyUp
        ' Arrow keys change the selection without a Click, so the click handler is run to load the
        ' newly selected row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvFreight_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' Both branches set lblAmountDue to invoice amount minus (already paid plus typed). For
    ''' example, 500 - (200 + 100) = 200; with a "Freight Local Assets" debit and eRate 1.5, the
    ''' converted due is 750 - (300 + 150) = 300. Non-numeric text throws, and the catch keeps the
    ''' previous labels.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        Try
            If CDec(lblAmountPaid.Text) + CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) - CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) > 0 Then
                If DraccType = "Freight Local Assets" Then
                    lblAmountDue.Text = CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) - (CDec(lblAmountPaid.Text) + IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text))

                    lblConvertedAmtDue.Text = (CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) * eRate) - ((CDec(lblAmountPaid.Text) * eRate) + (IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text) * eRate))
                Else
                    lblAmountDue.Text = CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) - (CDec(lblAmountPaid.Text) + IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text))

                End If


            ElseIf Not (CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) + CDec(lblAmountPaid.Text) - CDec(lblInvoiceAmount.Text) > 0) Then

                If DraccType = "Freight Local Assets" Then
                    lblAmountDue.Text = CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) - (CDec(lblAmountPaid.Text) + IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text))

                    lblConvertedAmtDue.Text = (CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) * eRate) - ((CDec(lblAmountPaid.Text) * eRate) + (IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text) * eRate))
                Else
                    lblAmountDue.Text = CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) - (CDec(lblAmountPaid.Text) + IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text))

                End If
            End If


            ' Add is enabled after any successful recompute, even for a zero amount; btnAdd itself
            ' rejects zero.
            btnAdd.Enabled = True

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Turns a blank amount into "0" and disables Add, sets the due to 0 once paid plus typed
    ''' reaches the invoice amount, and clears the entry when it exceeds the original due.
    ''' </summary>
    Private Sub txtAmountPaid_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            If txtAmountPaid.Text = "" Then
                txtAmountPaid.Text = 0
                btnAdd.Enabled = False
            Else
                btnAdd.Enabled = True
            End If
            If Not (CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text) - CDec(lblInvoiceAmount.Text) < 0) Then
                lblAmountDue.Text = 0

            ElseIf CDec(txtAmountPaid.Text) + CDec(lblAmountPaid.Text) - CDec(lblInvoiceAmount.Text) < 0 Then
                lblAmountDue.Text = CDec(lblInvoiceAmount.Text) - (CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text))

            End If
            If CDec(txtAmountPaid.Text) > CDec(lblOldAmountdue.Text) Then
                MsgBox("Cannot accept amount more than amount due", MsgBoxStyle.Information, "Payment")
                txtAmountPaid.Text = ""
                txtAmountPaid.Focus()
                btnAdd.Enabled = False
                Return

            End If
            If CDec(txtAmountPaid.Text) > 0 Then
                btnAdd.Enabled = True
            Else
                btnAdd.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cleaner()
    End Sub

    ''' <summary>
    ''' Lists every open fee invoice, one row per invoice, with subitems in the fixed order that
    ''' lvFreight_Click and the single-row case below read by index.
    ''' </summary>
    Private Sub loadfreightinvoices()
        Try
            Dim fp As New LansaVex.freightinvoice(0, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, Nothing, 0, 0)
            _ar = fp.selectOpenfreightFesInvoices

            lvFreight.Items.Clear()

            For Each info As LansaVex.freightinvoice In _ar
                ' An invoice with a zero freight charge is not listed. Later invoices are still
                ' listed.
                If CDec(info.freightcharge) = 0 Then
                    ' The message is kept only if no listed row follows; see the check after the
                    ' loop.
                    lblMessage.Text = "This client has not been invoiced"
                    Continue For
                End If

                Dim litem As New ListViewItem(info.Freight.myfreightcurrency.currencysymbol)
                With litem.SubItems
                    .Add(info.invoicestatus)
                    .Add(info.client.name)
                    .Add(info.freightcharge)
                    .Add(info.freightchargepaid)
                    .Add(info.amoundue)
                    .Add(info.invoicedate)
                    .Add(info.notes)
                    .Add(info.freightinvoiceid)
                    .Add(info.notes)
                    .Add(info.Freight.myfreightcurrency.freightcurrency)
                    .Add(info.Freight.myfreightcurrency.freightcurrencyid)
                    .Add(info.Freight.myfreightcurrency.exchangerate)
                End With

                lvFreight.Items.Add(litem)

            Next
            ' The message therefore remains only when invoices were returned but every one of them
            ' had a zero charge.
            If lvFreight.Items.Count > 0 AndAlso lblMessage.Text = "This client has not been invoiced" Then lblMessage.Text = ""

            ' A single listed invoice is loaded as if it had been clicked; with several rows the
            ' user must pick one.
            If lvFreight.Items.Count = 1 Then
                With lvFreight.Items(0)

                    lblAmountDue.Text = .SubItems(5).Text
                    lblOldAmountdue.Text = .SubItems(5).Text
                    lblAmountPaid.Text = .SubItems(4).Text
                    txtNotes.Text = .SubItems(9).Text
                    invID = CInt(.SubItems(8).Text)
                    lblInvoiceNo.Text = .SubItems(8).Text
                    lblInvoiceAmount.Text = .SubItems(3).Text
                    lblCurrency.Text = .Text
                    lblFreightCurrency.Text = .Text
                    frCurrency = .Text
                    currID = CInt(.SubItems(11).Text)
                End With

                If lblAmountPaid.Text > 0 Then pnlAmountpaid.Visible = True

                pnlMain.Enabled = True
                pnlAmountDue.Visible = True
                loadCashTransferFrom()
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub loadTransferTo()

        Dim bcombo As New loadsticombos
        bcombo.loadCheckingAccount(cboCashTransfer, 1)
    End Sub

    ''' <summary>
    ''' The exchange rate and local currency are set before the debit combo is filled; the bank
    ''' handler reads eRate and btnAdd reads LocalCurrID.
    ''' </summary>
    Private Sub frmAcceptFreight_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadfreightinvoices()
        loadLocalCurr()
        defaultFreightCurrency()
        loadTransferTo()
    End Sub
    Private Sub defaultFreightCurrency()
        Dim fc As New LansaVex.freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
        fc = fc.DefaultFreightSetUpCurrency

        ' With no default freight currency, eRate keeps its value, initially 1, so converted
        ' amounts equal the invoice amounts.
        If fc IsNot Nothing Then eRate = fc.exchangerate

    End Sub

    ''' <summary>
    ''' Sets LocalCurrID and shows the local currency name, which the local balance labels also use
    ''' as a prefix.
    ''' </summary>
    Private Sub loadLocalCurr()
        Dim curr As New LansaVex.currency(0, "")
        curr = curr.selectcurrency
        LocalCurrID = curr.currencyid
        lblLocalCurrency.Text = curr.currencyname

    End Sub
    Private Sub loadCashTransferFrom()
        Dim acombo As New loadsticombos
        acombo.loadFreightAssetsLocal(CboTransferFrom)

    End Sub

    ''' <summary>
    ''' Opens the receipt for the payment saved most recently; the button is enabled only after
    ''' saveinfo succeeds.
    ''' </summary>
    Private Sub btnReceipt_Click_1(sender As Object, e As EventArgs) Handles btnReceipt.Click
        Dim f As New UIFreightReceipt(paymentid)
        f.MdiParent = MainForm1
        f.WindowState = FormWindowState.Maximized
        f.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the debit account from the selected item, and uses the account name when the item name
    ''' is blank. Checking and Savings items load banks and take the bank selected first, while Cash
    ''' shows the cash balance and zeroes both bank ids. Any other name leaves bankID as it was.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try


            DrAccountID = 0
            DrAccountItemID = 0
            DraccType = CType(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountType
            DrAccountID = CType(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountId
            DrAccountItemID = CType(cboCashTransfer.SelectedItem, LansaVex.accountItem).AccountItemId
            DraccountItemName = CType(cboCashTransfer.SelectedItem, LansaVex.accountItem).AccountItemName
            DrAccountName = CType(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountName

            ''''check if account name is greater than 0
            Dim cmbo As New loadsticombos

            If DraccountItemName.Length > 0 Then
                DraccountItemName = DraccountItemName
            Else
                DraccountItemName = DrAccountName
            End If
            If DraccountItemName.ToLower = "Checking Account".ToLower Then
                cmbo.loadCheckingbanks(cboCashBank, 1, DrAccountID, DrAccountItemID)
                ' If the bank combo is empty, SelectedItem is Nothing and this line throws; the
                ' catch then skips the panel changes and the Add update.
                bankID = CType(cboCashBank.SelectedItem, LansaVex.bank).bankid
                pnlLocalBank.Visible = True
                pnlCashInHand.Visible = False
            ElseIf DraccountItemName.ToLower = "Savings Account".ToLower Then
                cmbo.loadSavingsbanks(cboCashBank, 1)
                bankID = CType(cboCashBank.SelectedItem, LansaVex.bank).bankid
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf DraccountItemName.ToLower = "Cash".ToLower Then

                cashBalance()
                bankID = 0
                bankCurrID = 0


                pnlCashInHand.Visible = True
                pnlCheque.Visible = False

            End If
            If DraccountItemName.ToLower = "Cash".ToLower Then
                txtAmountPaid.Enabled = True
            End If
            txtAmountPaid.Enabled = True
            ' Add is enabled only when a positive amount is already typed; non-numeric text throws
            ' into the catch.
            If CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) > 0 Then
                btnAdd.Enabled = True
            Else
                btnAdd.Enabled = False
            End If
        Catch ex As Exception
        End Try


    End Sub
    Private Sub cashBalance()
        Dim cash As New LansaVex.accountItem
        cash = cash.selectcashbalance(1)
        lblCashInHand.Text = cash.AccountItemBalance

    End Sub
    ''' <summary>
    ''' Reloads the sterling banks only when the credit account is named Sterling Bank Account,
    ''' whatever the case, and selects the first bank's id.
    ''' </summary>
    Private Sub loadBanks()
        If CrAccountName.ToLower = "Sterling Bank Account".ToLower Then
            l.loadSterlingbanks(cboCashBank)
            bankID = CType(cboCashBank.SelectedItem, LansaVex.bank).bankid
            pnlCheque.Visible = True
            pnlCashInHand.Visible = False
        End If
    End Sub

    Private Sub cashDollarBalance()
        Dim item As New LansaVex.cashtransactions
        item = item.selectDollarcashbalance
        lblCashInHand.Text = item.cashbalance
    End Sub
    Private Sub cashSterlingBalance()
        Dim item As New LansaVex.cashtransactions
        item = item.selectSterlingcashbalance
        lblCashInHand.Text = item.cashbalance
    End Sub
    ''' <summary>
    ''' The balance is shown with the local currency name in front, so this label holds text rather
    ''' than a bare number.
    ''' </summary>
    Private Sub FreightLocalcashBalance()
        Dim item As New LansaVex.cashtransactions
        item = item.selectFreightLocalCashBalance
        lblCashInHand.Text = lblLocalCurrency.Text + "  " + CStr(item.cashbalance)
    End Sub
    Private Sub ChequeSterlingBalance()
        Dim item As New LansaVex.cashtransactions
        item = item.selectSterlingBankAccount
        lblChequeAmount.Text = item.cashbalance
    End Sub

    Private Sub ChequeFreightLocalAccountBalance()
        Dim item As New LansaVex.cashtransactions
        item = item.selectFreightLocalAccount
        lblChequeAmount.Text = lblLocalCurrency.Text + "  " + CStr(item.cashbalance)
    End Sub

    ''' <summary>
    ''' After the add-bank dialog closes, the bank list is reloaded so the new bank can be chosen.
    ''' </summary>
    Private Sub lnkBank_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBank.LinkClicked
        AddBank.ShowDialog()
        loadBanks()
    End Sub

    Private Sub pnlLocalBank_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlLocalBank.Paint

    End Sub

    Private Sub cboBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Takes the bank id and its currency id, and restores lblCurrency to the invoice currency. For
    ''' a "Freight Local Assets" debit it shows the due converted with eRate and rounded to 2
    ''' places, e.g. 123.455 × 1.5 = 185.1825 → 185.18.
    ''' </summary>
    Private Sub cboCashBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashBank.SelectedIndexChanged
        Try
            bankID = CType(cboCashBank.SelectedItem, LansaVex.bank).bankid
            lblCurrency.Text = frCurrency
            bankCurrID = CType(cboCashBank.SelectedItem, LansaVex.bank).Currency.freightcurrencyid

            If DraccType = "Freight Local Assets" Then
                pnlLocalConvert.Visible = True
                lblConvertedAmtDue.Text = Math.Round(CDec(eRate) * CDec(lblAmountDue.Text), 2)
            Else
                pnlLocalConvert.Visible = False
            End If

            ' The amount box is enabled only for a bank with a positive id.
            If bankID > 0 Then txtAmountPaid.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the credit account from CboTransferFrom, using the account name when the item name is
    ''' blank.
    ''' </summary>
    Private Sub CboTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboTransferFrom.SelectedIndexChanged

        CrAccountID = CType(CboTransferFrom.SelectedItem, LansaVex.accountItem).Account.accountId
        CrAccountItemID = CType(CboTransferFrom.SelectedItem, LansaVex.accountItem).AccountItemId
        CraccType = CType(CboTransferFrom.SelectedItem, LansaVex.accountItem).Account.accountType
        CraccountItemName = CType(CboTransferFrom.SelectedItem, LansaVex.accountItem).AccountItemName
        CrAccountName = CType(CboTransferFrom.SelectedItem, LansaVex.accountItem).Account.accountName


        If CraccountItemName.Length > 0 Then
            CraccountItemName = CraccountItemName
        Else
            CraccountItemName = CrAccountName
        End If
        Dim cmbo As New loadsticombos
        ' Bank-type credit items, matched without regard to case, load that account's banks into
        ' cboTransferToBank; any other item empties and disables that combo.
        If CraccountItemName.ToUpper = "Sterling Bank Account".ToUpper Or CraccountItemName.ToUpper = "Freight Local Account".ToUpper Then

            bankAccID = CrAccountID
            cmbo.loadFreightBanks(cboTransferToBank, bankAccID)
            cboTransferToBank.Enabled = True

        Else
            ' The DataSource is removed first, because a bound ComboBox does not allow its Items
            ' to be cleared.
            cboTransferToBank.DataSource = Nothing
            cboTransferToBank.Items.Clear()

            cboTransferToBank.Enabled = False
            checkbankID = 0
        End If
    End Sub


#End Region
End Class
