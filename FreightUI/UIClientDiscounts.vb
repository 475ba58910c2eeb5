' Records a discount against one open client invoice and posts it between a chosen discount
' account and a receivable account in the selected currency. Choosing a client or currency reloads
' the open invoices in lvInvoiceDetails and the client's payment history in lvResults. Clicking an
' invoice copies its figures into labels and loads its discounts, house credits and currency.
' Those labels, chiefly lblInvoiceID and lblOldAmountdue, are the shared state that btnAdd_Click
' and saveinfo read later, so an invoice must be clicked before a discount can be saved.
Imports LansaVex

Public Class UIClientDiscounts

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        loadclients()
    End Sub
    ''' <summary>
    ''' Sets cboClient.Text before ClientId because changing the text raises the cboClient handler,
    ''' which reloads invoices from the selected item. The explicit assignment afterwards makes
    ''' ClientId equal pclientid even if that handler stopped on an exception.
    ''' </summary>
    Sub New(ByVal pclientid As Integer, ByVal _clientname As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        loadclients()
        cboClient.Text = _clientname
        ClientId = pclientid
        ' lvInvoiceDetails was filled by the handler raised by the text change; with more than one
        ' open invoice, no single amount paid is shown.
        If lvInvoiceDetails.Items.Count > 1 Then lblAmountPaid.Text = 0
    End Sub
    Public Sub loadallclients()
        cb.loadclients(cboClient)
    End Sub
    Public Sub loadclients()
        cb.loadclients4Payment(cboClient)
    End Sub
    ''' <summary>
    ''' Open discount total for the current client and invoice, set by totaldiscounts and shown by
    ''' managecredit.
    ''' </summary>
    Private discounttotal As Decimal = 0
    ''' <summary>
    ''' totalinvoice sums amoundue over the loaded open invoices; invDiscount sums the discounts
    ''' listed for the clicked invoice.
    ''' </summary>
    Private totalinvoice As Decimal = 0, invDiscount As Decimal = 0, myinvoice As Decimal = 0

    ''' <summary>
    ''' Built from ModMain.myuserid and attached to the discount in saveinfo as its userdetail.
    ''' </summary>
    Private auser As New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

    Private chequeFlag As Boolean
    Private creditFlag As Boolean = False, invoicetype As String = ""
    ''' <summary>
    ''' Currency of the clicked invoice, set by loadInvoiceCurrency; a rate of 1 with empty names
    ''' means no currency was returned.
    ''' </summary>
    Private CurRate As Decimal = 1, CurSymbol As String = "", curName As String = ""
    ''' <summary>
    ''' invid holds the clicked invoice's id, reset to 0 on a client change; totaldiscounts sends it
    ''' together with ClientId.
    ''' </summary>
    Private invid As Integer, HseFound As Boolean = False
    Private depositpayment As Decimal = 0
    ''' <summary>
    ''' Set from cboCurrency; passed when loading accounts, invoices and house credits and when
    ''' saving the discount.
    ''' </summary>
    Private CurrencyId As Integer
    Dim cb As New loadsticombos
    Private ClientId As Integer
    ''' <summary>
    ''' Credit side of the posting, filled from cboAccountsReceivable.
    ''' </summary>
    Private CrAccountID As Integer
    Private CrAccountItemID As Integer
    Private CrAccountItemName As String
    Private CrAccountName As String
    Private CraccType As String
    ''' <summary>
    ''' Debit side of the posting, filled from cboDiscountAccount.
    ''' </summary>
    Private DrAccountID As Integer
    Private DrAccountItemID As Integer
    Private DrAccountItemName As String
    Private DrAccountName As String
    Private DraccType As String
    ''' <summary>
    ''' Marks txtAmountPaid on the ErrorProvider when empty and clears the mark otherwise; it does
    ''' not stop the caller, which checks the text again itself.
    ''' </summary>
    Private Sub myerrors()

        If txtAmountPaid.Text = "" Then
            ErrorProvider1.SetError(txtAmountPaid, "Please enter amount paid")
            Exit Sub
        Else
            ErrorProvider1.SetError(txtAmountPaid, "")
        End If
    End Sub

    ''' <summary>
    ''' Replaces discount with the object returned by selecttotalopendiscounts. discounttotal is
    ''' zeroed first, so if the query throws, the total stays 0 instead of keeping the previous
    ''' client's value.
    ''' </summary>
    Private Sub totaldiscounts()
        Try
            Dim discount As New clientdiscount(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            discounttotal = 0
            discount.myclient = New client(ClientId, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            discount.invoice = New clientinvoice(invid, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
            discount = discount.selecttotalopendiscounts
            discounttotal = discount.discountamount
        Catch ex As Exception

        End Try
    End Sub
    Private Sub filldiscounts()
        Try
            Dim discount As New clientdiscount(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            invDiscount = 0
            ' Reads lblInvoiceID, set when an invoice is clicked; a non-numeric label makes CType
            ' throw before lvDiscounts is cleared, so the list keeps its old rows.
            Dim discounts As ArrayList = discount.selectinvoicediscount(CType(lblInvoiceID.Text, Integer))
            lvDiscounts.Items.Clear()
            For Each dsc As clientdiscount In discounts
                ' A zero-amount row ends the loop with a message. Rows added before it stay, and
                ' lblInvoiceDiscount shows their sum.
                If dsc.discountamount = 0 Then
                    lblMessage.Text = "No discounts given"
                    lblInvoiceDiscount.Text = invDiscount
                    Exit Sub
                End If
                Dim lvitem As New ListViewItem(dsc.discountdatepaid)
                With lvitem.SubItems
                    .Add(dsc.discountamount)
                    ' Example: rows of 20 and 15.5 give invDiscount 35.5, shown in
                    ' lblInvoiceDiscount.
                    invDiscount += dsc.discountamount
                End With
                lvDiscounts.Items.Add(lvitem)
            Next
            lblInvoiceDiscount.Text = invDiscount
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists the client's payment records in lvResults, one row per payment with its invoice
    ''' figures. The invoice passed in has id 0 and carries only the client.
    ''' </summary>
    Private Sub fillListview()
        Try
            Dim invoice As New clientinvoice(0, 0, Nothing, New client(ClientId, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
            Dim invoicepayment As New clientpaymentmade(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, 0, "", "", 0, "", Nothing, "", Nothing, Nothing, "")
            invoicepayment.invoice = invoice
            Dim payments As ArrayList = invoicepayment.selectclientpayment()
            lvResults.Items.Clear()
            ' A Nothing result leaves lvResults empty, because it was cleared just before.
            If payments Is Nothing Then
                Exit Sub
            End If
            For Each invpay As clientpaymentmade In payments

                ' A zero invoice amount stops the listing with a message, and rows already added
                ' stay.
                If invpay.invoice.invoiceamount = 0 Then

                    lblMessage.Text = "This client has not been invoiced"
                    Exit Sub
                End If
                Dim lvitem As New ListViewItem(invpay.invoice.invoicenumber)
                With lvitem.SubItems
                    .Add(invpay.invoice.norrarix.billoflading)
                    .Add(invpay.invoice.invoiceamount)
                    .Add(invpay.amountdue)
                    .Add(invpay.amountpaid)
                    .Add(invpay.datepaid)
                    .Add(invpay.paymentmode)
                    .Add(invpay.cheque.Number)
                    ' Ids are stored after the display columns, so each row carries its invoice,
                    ' payment and norrarix keys; payment mode and cheque number appear twice.
                    .Add(invpay.invoice.clientinvoiceid)
                    .Add(invpay.clientpaymentid)
                    .Add(invpay.invoice.norrarix.norrarixid)
                    .Add(invpay.invoice.totalamountpaid)
                    .Add(invpay.paymentmode)
                    .Add(invpay.cheque.Number)
                    .Add(invpay.invoice.amoundue)
                End With
                lvResults.Items.Add(lvitem)
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fetches house credits for the norrarix in lblOHseID and the current CurrencyId. Only the
    ''' first item of the result is shown in lblCredits, and lblPreviouscredit is reset to 0 either
    ''' way, so managecredit starts from the fresh credit.
    ''' </summary>
    Private Sub loadclienthousecredits()
        Try
            Dim clientcreditpayment As New clientcreditpayment(0, 0, Nothing, New client(ClientId, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), Nothing, "", Nothing, New norrarix(CType(lblOHseID.Text, Integer), Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), "")
            Dim depositCollection As ArrayList = clientcreditpayment.selecthousecredits(CurrencyId)
            If depositCollection.Count = 0 Then
                lblCredits.Text = 0
                lblPreviouscredit.Text = 0
            Else
                lblCredits.Text = depositCollection.Item(0)
                lblPreviouscredit.Text = 0
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists the client's credit payments in lvCreditpayments; the loop reuses the constructed
    ''' variable and rebinds it to each returned item.
    ''' </summary>
    Private Sub loaddeposits()
        Try
            Dim clientcreditpayment As New clientcreditpayment(0, 0, Nothing, New client(ClientId, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), Nothing, "", Nothing, Nothing, "")
            Dim creditPayments As ArrayList = clientcreditpayment.selectclientcreditpayment()
            lvCreditpayments.Items.Clear()
            For Each clientcreditpayment In creditPayments
                Dim lvitem As New ListViewItem(clientcreditpayment.clientcreditpaymentid)
                With lvitem.SubItems
                    .Add(clientcreditpayment.amountpaid)
                    .Add(clientcreditpayment.paymentmode)
                    .Add(clientcreditpayment.datepaid)
                End With
                lvCreditpayments.Items.Add(lvitem)
            Next

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Call myerrors()
        Try

            ' An empty label is set to 0 so later numeric reads of it do not fail.
            If lblAmountPaid.Text = "" Then lblAmountPaid.Text = 0
            If txtAmountPaid.Text = "" Then
                lblMessage.Text = "Please enter discount amount"
                Exit Sub
            End If

            ' Equal amounts pass: with lblOldAmountdue at 500, a discount of 500 is saved and 600
            ' is refused. An empty or non-numeric lblOldAmountdue makes the conversion throw, and
            ' nothing is saved.
            If CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) > CType(lblOldAmountdue.Text, Decimal) Then
                MsgBox("Discount cannot be greater than amount due", MsgBoxStyle.Information, "Check Amount")
                Exit Sub
            End If
            saveinfo()

            ' saveinfo has just reloaded the invoices; when no open invoice remains, the form
            ' closes.
            If lvInvoiceDetails.Items.Count = 0 Then Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reconciles lblCredits and lblPreviouscredit, then shows the totals. With creditFlag False,
    ''' each If takes its Else branch, so both labels end up holding the fresh lblCredits value. It
    ''' only copies totalinvoice and discounttotal, so loadinvoices and totaldiscounts must have run
    ''' first.
    ''' </summary>
    Private Sub managecredit()
        Try
            If creditFlag And CType(lblPreviouscredit.Text, Integer) <> 0 Then
                lblCredits.Text = lblPreviouscredit.Text
            Else
                lblPreviouscredit.Text = lblCredits.Text
            End If
            If creditFlag And CType(lblPreviouscredit.Text, Decimal) > 0 And CType(lblCredits.Text, Decimal) = 0 Then
                lblCredits.Text = lblPreviouscredit.Text
            Else
                lblPreviouscredit.Text = lblCredits.Text
            End If
            lblTotalInvDue.Text = totalinvoice
            lblTotalDiscount.Text = discounttotal
        Catch ex As Exception
        End Try
    End Sub

    Private Sub saveinfo()
        Call myerrors()
        Try
            ' lblInvoiceID is 0 until an invoice is clicked and again after cleaner, so no
            ' discount is saved without a selected invoice.
            If CType(lblInvoiceID.Text, Decimal) <> 0 Then
                Dim invoice As New clientinvoice(lblInvoiceID.Text, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)

                Dim discount As New clientdiscount(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing)
                discount.discountamount = IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)
                discount.invoice = invoice
                discount.userdetail = auser
                discount.myclient = New client(ClientId, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
                discount.discountdatepaid = dtpDatePaid.Value.Date
                ' The discount account is debited and the receivable account credited; these
                ' fields keep whatever their combos last set, or their defaults if no account was
                ' chosen.
                If discount.addclientdiscount( _
                    CurrencyId, _
                    DrAccountID, _
                    DrAccountItemID, _
                    DraccType, _
                    DrAccountName, _
                    CrAccountID, _
                    CrAccountItemID, _
                    CraccType, _
                    CrAccountName _
                ) Then
                    ' On success, the lists and totals are reloaded, the inputs cleared, and
                    ' pnlMain disabled until another invoice is clicked.
                    loadinvoices()
                    fillListview()
                    totaldiscounts()
                    cleaner()
                    pnlMain.Enabled = False

                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Setting lblInvoiceID to 0 is what keeps saveinfo from posting again against the same
    ''' invoice.
    ''' </summary>
    Private Sub cleaner()
        txtAmountPaid.Text = ""
        lblAmountPaid.Text = ""
        lblInvoiceID.Text = "0"
        lblInvoiceNo.Text = "0"
        lblCredits.Text = 0
        lblPreviouscredit.Text = 0
    End Sub

    ''' <summary>
    ''' Loads the open invoices of ClientId in CurrencyId into lvInvoiceDetails and sums their
    ''' amoundue. Example: open amounts of 100 and 250.5 give totalinvoice and lblTotalDue 350.5.
    ''' </summary>
    Private Sub loadinvoices()
        Try
            Dim invoice As New clientinvoice(0, 0, Nothing, New client(ClientId, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, New freightcurrency(CurrencyId, "", 0, "", Nothing, Nothing, "", ""), Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)

            Dim discount As New clientdiscount(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            Dim disc As Decimal = Nothing
            lblTotalDue.Text = 0
            totalinvoice = 0
            Dim invoices As ArrayList = invoice.selectopenclientinvoice()
            lvInvoiceDetails.SetObjects(invoices)
            ' Walks the list's Objects, reusing the invoice variable as the loop variable.
            For Each invoice In lvInvoiceDetails.Objects
                totalinvoice += invoice.amoundue
            Next
            lblTotalDue.Text = totalinvoice
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvInvoices_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Reads the clicked invoice's currency as a list holding name, symbol and rate at indexes 0, 1
    ''' and 2; an empty list falls back to rate 1 and empty names.
    ''' </summary>
    Private Sub loadInvoiceCurrency()
        Dim invoice As New clientinvoice(lblInvoiceID.Text, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
        Dim collector As ArrayList = invoice.ClientinvoiceCurrency()
        If collector.Count > 0 Then
            CurRate = collector.Item(2)
            CurSymbol = collector.Item(1)
            curName = collector.Item(0)
        ElseIf collector.Count = 0 Then
            CurRate = 1
            CurSymbol = ""
            curName = ""
        End If

    End Sub

    Private Sub lvInvoices_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Up and Down arrows are forwarded as if the list had been clicked.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then

            lvInvoices_Click(sender, e)

        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cleaner()
    End Sub

    ''' <summary>
    ''' Fills cboCurrency, shows the currency returned by selectcurrency, and appends its name to
    ''' four caption labels, so each caption ends as " (name):". The discount accounts are then
    ''' loaded for whatever CurrencyId holds at that point.
    ''' </summary>
    Private Sub AcceptPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        loadcurrencies()
        Dim cur As New currency(0, "")
        cur = cur.selectcurrency()
        cboCurrency.Text = cur.currencyname
        lblAmtPaid.Text = lblAmtPaid.Text & " (" & cur.currencyname & "):"
        lblTotalInvAmt.Text = lblTotalInvAmt.Text & vbCrLf & " (" & cur.currencyname & "):"
        lblTotalDiscTxt.Text = lblTotalDiscTxt.Text & " (" & cur.currencyname & "):"
        lblTotalDueTxt.Text = lblTotalDueTxt.Text & " (" & cur.currencyname & "):"
        loadDiscountAccount()
    End Sub
    Private Sub loadDiscountAccount()
        cb.loadDiscountAccount(cboDiscountAccount, CurrencyId)
    End Sub
    ''' <summary>
    ''' Takes CurrencyId, so it is called again whenever the currency changes.
    ''' </summary>
    Private Sub loadAccountReceivables()
        cb.loadAccountsReceivable(cboAccountsReceivable, CurrencyId)
    End Sub

    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub


    Private Sub lnkCustomerCredits_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCustomerCredits.LinkClicked
        My.Forms.ClientRefunds.ShowDialog()
    End Sub

    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        ' Enables btnAdd as soon as any text is entered.
        If txtAmountPaid.Text.Length > 0 Then btnAdd.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs on commit, text change and index change. When the text matches no item, SelectedItem is
    ''' Nothing, the client cast throws, and the rest is skipped. Resetting invid and lblInvoiceID
    ''' keeps an earlier client's invoice from staying selected.
    ''' </summary>
    Private Sub cboClient_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.SelectionChangeCommitted, cboClient.TextChanged, cboClient.SelectedIndexChanged
        Try
            lblClientNo.Visible = True

            txtAmountPaid.Text = ""
            lblTotalInvoiceDue.Text = ""
            lblClientNo.Text = CType(cboClient.SelectedItem, client).clientnumber
            ClientId = CType(cboClient.SelectedItem, client).clientid
            lblInvoiceID.Text = "0"
            invid = 0

            loadinvoices()
            fillListview()
            ' With several open invoices, the per-invoice labels are blanked until one is clicked.
            If lvInvoiceDetails.Items.Count > 1 Then
                lblAmountPaid.Text = 0
                lblOldAmountdue.Text = ""
                lblCredits.Text = 0
                lblPreviouscredit.Text = 0
            End If
            pnlAmountDue.Visible = True
            pnlPrevoiuscredits.Visible = True
            ' Called with invid just reset to 0.
            totaldiscounts()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Accounts are reloaded for the new currency; invoices and payments reload only once a client
    ''' has been chosen.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
            loadAccountReceivables()
            loadDiscountAccount()
            If ClientId > 0 Then
                loadinvoices()
                fillListview()
                If lvInvoiceDetails.Items.Count > 1 Then
                    lblAmountPaid.Text = 0
                    lblOldAmountdue.Text = ""
                    lblCredits.Text = 0
                    lblPreviouscredit.Text = 0
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDiscountAccount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDiscountAccount.SelectedIndexChanged
        Try
            ' Ids are zeroed first, so a failed cast leaves them at 0 rather than at the previous
            ' account's values.
            DrAccountID = 0
            DrAccountItemID = 0
            DraccType = (CType(cboDiscountAccount.SelectedItem, accountItem).Account.accountType)
            DrAccountID = CType(cboDiscountAccount.SelectedItem, accountItem).Account.accountId
            DrAccountItemID = CType(cboDiscountAccount.SelectedItem, accountItem).AccountItemId
            DrAccountItemName = CType(cboDiscountAccount.SelectedItem, accountItem).AccountItemName
            DrAccountName = CType(cboDiscountAccount.SelectedItem, accountItem).Account.accountName
            If (DrAccountItemName IsNot "") Then
                DrAccountName = DrAccountItemName
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboAccountsReceivable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAccountsReceivable.SelectedIndexChanged

        ' Credit-side counterpart of the discount account handler, without a Try block, so a
        ' failed cast propagates.
        CrAccountID = 0
        CrAccountItemID = 0
        CraccType = (CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountType)
        CrAccountID = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountId
        CrAccountItemID = CType(cboAccountsReceivable.SelectedItem, accountItem).AccountItemId
        CrAccountItemName = CType(cboAccountsReceivable.SelectedItem, accountItem).AccountItemName
        CrAccountName = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountName
        If (CrAccountItemName IsNot "") Then
            CrAccountName = CrAccountItemName
        End If
    End Sub

    Private Async Function GetLvInvoice() As Task(Of String)
        Try
            ' Awaiting a short delay returns control to the message loop, so SelectedObjects is
            ' read after the click has been processed.
            Await Threading.Tasks.Task.Delay(10)
            ' Each selected invoice overwrites the labels, so when several are selected, the last
            ' one's figures remain.
            For Each invoice As LansaVex.clientinvoice In lvInvoiceDetails.SelectedObjects
                With invoice
                    lblOldAmountdue.Text = .amoundue
                    lblAmountPaid.Text = .totalamountpaid
                    txtNotes.Text = .notes
                    lblInvoiceID.Text = .clientinvoiceid
                    lblInvoiceNo.Text = .clientinvoiceid
                    invid = .clientinvoiceid
                    lblOHseID.Text = .norrarix.norrarixid
                    lblInvoiceAmount.Text = .invoiceamount
                End With
            Next
            ' These calls depend on the labels just set: filldiscounts reads lblInvoiceID and
            ' loadclienthousecredits reads lblOHseID.
            filldiscounts()
            loadclienthousecredits()
            managecredit()
            ' lblAmountPaid is compared as a number; the paid panel appears only when something
            ' has already been paid.
            If lblAmountPaid.Text > 0 Then pnlAmountpaid.Visible = True
            pnlMain.Enabled = True
            pnlAmountDue.Enabled = True
            loadInvoiceCurrency()
            ' On an exception, the function returns Nothing instead of "OK".
            Return "OK"
        Catch ex As Exception
        End Try
    End Function
    Private Async Sub lvInvoiceDetails_Click(sender As Object, e As EventArgs) Handles lvInvoiceDetails.Click
        ' Awaited so the click handler returns before GetLvInvoice reads the selection.
        Await GetLvInvoice()
    End Sub


End Class
