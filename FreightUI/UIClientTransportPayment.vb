' Records client payments against open transport invoices, and applies withholding tax to a
' selected invoice. Choosing a client loads that client's open invoices into lvInvoices and shows
' the account balance. Picking an invoice row, or having exactly one, copies its due, paid, amount
' and IDs into labels that the save path reads back. The Save button then posts the payment in one
' of two ways: spread across every listed invoice when "on account" is ticked, or as one payment
' through saveinfo. The debit, credit and withholding account fields are module state filled by
' their combo handlers, and posting uses whatever they last held, so those combos must be chosen
' before saving.
Imports LansaVex

Public Class UIClientTransportPayment
    ''' <summary>
    ''' Built once from myuserid with a fixed set of flags. It is attached as userdetail to the
    ''' payment and credit objects this form builds, while ApplyMultiWithholdingTax builds its own
    ''' User with the same arguments.
    ''' </summary>
    Private auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Private chequeFlag As Boolean
    Private creditFlag As Boolean = False
    Private invoicetype As String = ""
    Private prjFound As Boolean = False
    ''' <summary>
    ''' When above zero, saveinfo records amountdue from lblAmountDue rather than lblOldAmountdue
    ''' and passes this value on the payment. It is reset to 0 each time the client handler runs.
    ''' </summary>
    Private depositpayment As Decimal = 0
    Private _intoBankIdCheque As Int16 = 0
    Private _intoBankIDCash As Int16 = 0
    Private discounttotal As Decimal = 0
    Private invoicediscount As Decimal = 0
    Private CurRate As Decimal = 1
    Private CurSymbol As String = ""
    Private curName As String = ""
    ''' <summary>
    ''' invid holds the clientinvoiceid of the selected invoice row (SubItems(7)).
    ''' ApplyMultiWithholdingTax does nothing while it is 0.
    ''' </summary>
    Private invid, debitNId As Integer
    Private payOnAc As Boolean = False
    Private clID As Integer
    Private whtax, whtaxPercent As Decimal
    Private aWhtClient As Boolean = False
    Private oldAmtDue, NewOldAmtDue As Decimal
    ''' <summary>
    ''' Log ID of the selected invoice row (SubItems(8)). It is copied into each charge row built in
    ''' lvInvoices_Click.
    ''' </summary>
    Dim lgID As Integer
    Dim whtTaxAmt As Decimal = 0
    Dim oldwht As Decimal
    Private AccountID As Integer

    Private crNoteDrAccountID As Int16
    Private crNoteDrAccountItemID As Int16 = 0
    Private crNoteOldAmount As Decimal = 0
    Private crNoteChargeID As Int16

    Private AccountName As String = ""
    Private accountItemName As String = ""
    ''' <summary>
    ''' The DrAccount fields and bankID are filled by cboCashTransfer_SelectedIndexChanged. Both
    ''' posting calls receive them as the debit side of the payment.
    ''' </summary>
    Private DrAccountID As Int16 = 0
    Private DrAccountItemID As Int16 = 0
    Private bankID As Int16 = 0
    Private DraccType As String = ""
    Private creditNoteAmt As Decimal = 0
    Private taxTableID As Int16 = 0
    Private tottax As Decimal = 0
    Private noteID As Integer
    Private crNoteChargeAmt As Decimal = 0
    Private crNoteTax As Decimal = 0
    ''' <summary>
    ''' Set in the Load handler from selectcurrency before any combo or balance lookup runs, because
    ''' those lookups are filtered by it.
    ''' </summary>
    Private CurrencyId As Integer
    Private cb As New loadsticombos
    ''' <summary>
    ''' The _WHT fields describe the withholding tax debit account. They are set only by
    ''' cboWitholdingTaxAccount_SelectedIndexChanged and used by ApplyMultiWithholdingTax.
    ''' </summary>
    Private DraccType_WHT As String
    Private DrAccountID_WHT As Integer
    Private DrAccountItemID_WHT As Integer
    Private DraccountItemName_WHT As String
    Private DrAccountName_WHT As String
    ''' <summary>
    ''' The Cr fields come from cboCreditAccount. They serve as the credit side for both payment
    ''' posting and withholding tax.
    ''' </summary>
    Private CraccType As String
    Private CrAccountID As Integer
    Private CrAccountItemID As Integer
    Private CraccountItemName As String
    Private CrAccountName As String

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        loadclients()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Assigning cboClient.Text raises TextChanged, which runs the client handler and sets clID
    ''' from SelectedItem. Setting clID from pclientid afterwards makes the passed ID the one that
    ''' stays in effect.
    ''' </summary>
    Public Sub New(ByVal pclientid As Integer, ByVal _clientname As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        loadclients()
        cboClient.Text = _clientname
        clID = pclientid

        ' Add any initialization after the InitializeComponent() call.
        If lvInvoices.Items.Count > 1 Then
            lblAmountPaid.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Switches the form in and out of deposit mode. Deposit mode hides client selection, clears
    ''' the three lists and shrinks the form, and unchecking it restores the wider payment layout.
    ''' </summary>
    Private Sub ChkboxDeposit_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkboxDeposit.CheckedChanged
        If chkboxDeposit.Checked = True Then
            txtPayNotes.Visible = False
            lblPaymentNotes.Visible = False
            ' Unticking chkbxAccount raises that box's handler, which in turn clears
            ' chkboxDeposit. The two check boxes clear each other through their handlers.
            chkbxAccount.Checked = False
            pnlCurAmtToPay.Visible = False
            pnlInvAmount.Visible = False
        Else
            txtPayNotes.Visible = True
            lblPaymentNotes.Visible = True
        End If

        Try
            pnlMain.Enabled = True


            If chkboxDeposit.Checked = True Then
                Me.Width = 410
                Me.Text = "Client Deposit"
                cboClient.Visible = False
                lblCboClientName.Visible = False
                KryptonHeader1.Text = "Customer Deposit"

                pnlAmountpaid.Visible = False
                lblClientNo.Visible = False
                txtAmountPaid.Enabled = False
                ' Clearing the lists removes any selected invoice, so a later save in deposit mode
                ' does not carry a row's values.
                lvInvoices.Items.Clear()
                lvResults.Items.Clear()
                lvCreditpayments.Items.Clear()

                txtAmountPaid.Text = ""
                ErrorProvider1.SetError(txtAmountPaid, "")
                pnlAmountDue.Visible = False
                lblPayMode.Visible = False

            Else
                cboClient.Visible = True
                lblCboClientName.Visible = True
                Me.Width = 850
                KryptonHeader1.Text = "Customer Payments"
                pnlClientname.Visible = False
            End If


            If chkboxDeposit.Checked = True Then
                ' Blanking the label raises lblAmountDue_TextChanged, which treats "" as 0 and
                ' shows 0 as the current amount to pay.
                lblAmountDue.Text = ""
                pnlAmountDue.Visible = False
                pnlAmtToPay.Visible = False
            Else

            End If

            If cboClient.Text = "" And chkboxDeposit.Checked = True Then
                txtAmountPaid.Text = ""

            End If

        Catch ex As Exception
        End Try
    End Sub
    Public Sub loadallclients()
        Dim c As New loadsticombos
        c.loadclients(cboClient)
    End Sub
    Public Sub loadclients()
        Dim c As New loadsticombos
        c.loadclients4PaymentTransport(cboClient)
    End Sub
    ''' <summary>
    ''' Only sets or clears ErrorProvider markers on the payment mode and amount boxes. It returns
    ''' nothing, so callers continue after it whatever it finds.
    ''' </summary>
    Private Sub myerrors()
        If cboCashTransfer.Text = "" Then
            ErrorProvider1.SetError(cboCashTransfer, "Please select mode of payment")
        Else
            ErrorProvider1.SetError(cboCashTransfer, "")
        End If
        If txtAmountPaid.Text = "" Then
            ErrorProvider1.SetError(txtAmountPaid, "Please enter amount paid")
        Else
            ErrorProvider1.SetError(txtAmountPaid, "")
        End If
    End Sub
    ''' <summary>
    ''' Handles both SelectionChangeCommitted and TextChanged, so typing in the combo also runs it.
    ''' If the text matches no client, SelectedItem is Nothing, the member access throws, and the
    ''' empty Catch skips every step after that point.
    ''' </summary>
    Private Sub cboClient_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.SelectionChangeCommitted, cboClient.TextChanged
        Try

            Cursor.Current = Cursors.WaitCursor
            lblAmountDue.Text = 0
            pnlAmountDue.Visible = False
            lblClientNo.Visible = True
            lblPayMode.Visible = False
            pnlAmtToPay.Visible = True
            txtAmountPaid.Text = ""
            ' These resets run before the invoice load, so values left from the previous client
            ' cannot leak into the new one.
            depositpayment = 0
            lblClientNo.Text = DirectCast(cboClient.SelectedItem, client).clientnumber
            clID = DirectCast(cboClient.SelectedItem, client).clientid
            clID = DirectCast(cboClient.SelectedItem, client).clientid

            Dim c As New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)

            If chkboxDeposit.Checked = False Then
                loadinvoices()
                ' A client with no open invoices gets the debit note and on-account boxes ticked.
                ' Ticking chkbxAccount runs its handler, which copies lblTotalDue (0 here) into
                ' the due labels.
                If lvInvoices.Items.Count = 0 Then
                    chkbxDebitNote.Checked = True
                    chkbxAccount.Checked = True
                End If
                ' With several invoices the single-invoice labels are cleared so the user must
                ' pick a row. With exactly one row, loadinvoices has already filled them.
                If lvInvoices.Items.Count > 1 Then
                    lblAmountPaid.Text = 0
                    lblAmountDue.Text = ""
                    lblOldAmountdue.Text = ""

                End If
                pnlAmountDue.Visible = True
            End If
            ' Runs in deposit mode too, so the balance label tracks the chosen client in either
            ' mode.
            LoadBalance()
            Cursor.Current = Cursors.Default

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows the same balance lookup as LoadBalance, but any failure is swallowed here.
    ''' </summary>
    Private Sub loadclientcredits()
        Try
            Dim c As New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            Dim cd As ArrayList
            cd = Nothing
            lblCurBal.Text = c.selectClientACBalance(CurrencyId)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reads the client's account balance in the form's currency. It has no Try, so a lookup
    ''' failure propagates to the caller.
    ''' </summary>
    Private Sub LoadBalance()
        Dim c As New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
        lblCurBal.Text = c.selectClientACBalance(CurrencyId)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If MsgBox("Is the date correct? ", vbInformation + vbYesNo, "Check Date") = vbNo Then Exit Sub
        ' An empty amount passes this check. Only non-empty, non-numeric text is rejected here.
        If txtAmountPaid.Text <> "" And Not IsNumeric(txtAmountPaid.Text) Then
            MsgBox("Please enter a valid amount", vbInformation, "Amount")
            Exit Sub
        End If
        ' A positive amount needs a debit account chosen, because the posting calls take the
        ' DrAccount fields from that combo.
        If CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) > 0 And cboCashTransfer.Text = "" Then
            MsgBox("Please select account to transfer payment to", vbInformation, "Dr. Account")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        ' The on-account path applies the amount across all listed invoices and skips the
        ' single-invoice checks below.
        If chkbxAccount.Checked = True Then
            Dim AmtPaid As Decimal
            AmtPaid = 0

            ' One invoice object and one payment object are reused for every row. Each pass
            ' overwrites the ID and amounts before posting, so these must be set before
            ' addclientTransportpayment is called.
            Dim newclientinvoice As New clientinvoice(0, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
            Dim newassetmade As New clientpaymentmade(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, 0, "", "", 0, "", Nothing, "", Nothing, Nothing, "")

            Dim i As Integer = 0
            AmtPaid = CDec(txtAmountPaid.Text)
            Dim amtToPay As Decimal
            amtToPay = 0

            newassetmade.userdetail = auser
            newassetmade.cheque = New chequenumber(0, txtChequeNo.Text, "", Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)
            newassetmade.datepaid = dtpDatePaid.Value.Date
            newassetmade.Notes = txtPayNotes.Text
            ' The open invoices are paid in list order, each up to its due, until the amount or the
            ' list runs out. For example, 1000 against dues of 300 and 450 pays both in full.
            Do While AmtPaid > 0 And i < lvInvoices.Items.Count
                With lvInvoices.Items(i)
                    amtToPay = Math.Min(AmtPaid, CDec(.SubItems(3).Text))
                    newclientinvoice.clientinvoiceid = CInt(.SubItems(7).Text)
                    newassetmade.invoice = newclientinvoice
                    newassetmade.amountpaid = amtToPay
                    ' amountdue records the row's full due before this payment. For a due of 300
                    ' paid by 1000, amountpaid is 300 and amountdue is 300.
                    newassetmade.amountdue = CDec(.SubItems(3).Text)
                End With
                ' A failed post stops the loop. Rows already posted stay posted, and the unspent
                ' remainder is not applied to later invoices.
                If Not newassetmade.addclientTransportpayment(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName, CrAccountID, CrAccountItemID, CraccType, CrAccountName) Then Exit Do
                AmtPaid = AmtPaid - amtToPay
                i = i + 1
            Loop
            ' The list is refreshed from the store after posting, so rows paid in full drop out
            ' and part-paid rows show their new due.
            loadinvoices()
            LoadBalance()
            cleaner()
            pnlMain.Enabled = False

            Cursor.Current = Cursors.Default
        Else
            If chkboxDeposit.Checked = False Then
                If cboClient.Text = "" Then
                    MsgBox("Please select client", vbInformation, "Client")
                    Exit Sub
                End If
            End If

            myerrors()

            Try
                Cursor.Current = Cursors.WaitCursor
                ' Blank labels are set to 0 so the CDec calls that follow do not fail on empty
                ' text.
                If lblAmountDue.Text = "" Then lblAmountDue.Text = 0
                If lblAmountPaid.Text = "" Then lblAmountPaid.Text = 0

                If txtAmountPaid.Text = "" Then
                    MsgBox("Please enter amount paid", vbInformation, "Amount")
                    Exit Sub
                End If
                ' Outside deposit mode the amount may not exceed the selected invoice's due held
                ' in lblOldAmountdue. For example, a due of 500 with 600 entered marks the box and
                ' stops.
                If chkboxDeposit.Checked = False And CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) > CDec(IIf(lblOldAmountdue.Text = "", 0, lblOldAmountdue.Text)) Then
                    ErrorProvider1.SetError(txtAmountPaid, "Enter exact amount or less due for cheques or ezwitch")
                    Exit Sub
                End If

                ' The test reduces to the sign of lblAmountDue. Negative is refused, positive asks
                ' for confirmation, and zero saves directly. With an invoice of 1000, 200 already
                ' paid and 300 entered, lblAmountDue is 500, so the user is prompted.
                If CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) > CDec(lblAmountDue.Text) + CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) Then

                    ' The Yes/No answer is not read, and the method exits whichever button is
                    ' clicked.
                    MsgBox("Cannot accept amount more than amount due", vbInformation + vbYesNo, "Over Payment")
                    Exit Sub

                ElseIf CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) < CDec(lblAmountDue.Text) + CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) Then
                    If MsgBox("Please check amount entered, continue?", vbInformation + vbYesNo, "Check Amount") = vbNo Then Exit Sub
                    saveinfo()
                Else

                    saveinfo()
                End If

                ' saveinfo reloads the list on success, so an empty list here means no open
                ' invoices remain and the form closes.
                If lvInvoices.Items.Count = 0 And chkboxDeposit.Checked = False Then
                    Me.Close()
                End If
                Cursor.Current = Cursors.Default
            Catch ex As Exception
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Passing the label text through CDec rewrites it in decimal form, for example "0150" becomes
    ''' "150". That can raise lblAmountDue_TextChanged. Non-numeric text is left untouched.
    ''' </summary>
    Private Sub managecredit()
        Try
            lblAmountDue.Text = CDec(lblAmountDue.Text)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Posts one payment against the invoice in lblInvoiceID. When both the invoice ID and the due
    ''' are zero, as after cleaner, it offers to take the payment as a client credit instead.
    ''' </summary>
    Private Sub saveinfo()
        myerrors()
        Try

            If CDec(lblInvoiceID.Text) <> 0 Or Convert.ToDouble((CDec(lblAmountDue.Text))) <> 0 Then
                Dim newinvoice As New clientinvoice(lblInvoiceID.Text, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
                Dim newpaymade As New clientpaymentmade(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, 0, "", "", 0, "", Nothing, "", Nothing, Nothing, "")
                ' The amount is read again from the text box, and an empty box counts as 0.
                newpaymade.amountpaid = IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)
                newpaymade.invoice = newinvoice
                newpaymade.userdetail = auser
                newpaymade.cheque = New chequenumber(0, txtChequeNo.Text, "", Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)
                If depositpayment > 0 Then
                    newpaymade.amountdue = CDec(lblAmountDue.Text)
                Else
                    newpaymade.amountdue = lblOldAmountdue.Text
                End If
                newpaymade.datepaid = dtpDatePaid.Value.Date
                newpaymade.depositpayment = depositpayment
                newpaymade.Notes = txtPayNotes.Text
                ' On success the form is refreshed, cleared and locked until a new invoice is
                ' picked. On failure all entries stay as typed, so the user can retry.
                If newpaymade.addclientTransportpayment(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName, CrAccountID, CrAccountItemID, CraccType, CrAccountName) Then

                    loadinvoices()
                    LoadBalance()
                    cleaner()
                    pnlMain.Enabled = False
                End If
            Else
                ' Reached when no invoice is selected and nothing is due, for example a client
                ' whose list was empty.
                If MsgBox("No invoice raised. Do you want to accept this " & vbNewLine & " payment and generate a credit for this client?", vbYesNo + vbInformation, "Check Amount") = vbNo Then Exit Sub
                Dim ncreditpayment As New clientcreditpayment(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
                Dim myclient As New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
                ncreditpayment.amountpaid = CDec(txtAmountPaid.Text)
                ncreditpayment.userdetail = auser
                ncreditpayment.datepaid = dtpDatePaid.Value.Date
                ncreditpayment.myclient = myclient

            End If

        Catch ex As Exception
            ' Any failure, including CDec on non-numeric label text, is reported in a message box
            ' rather than swallowed.
            MsgBox(ex.Message, vbExclamation, "Payment")
        End Try

    End Sub
    Private Sub addChangeAsCredit()
    End Sub
    ''' <summary>
    ''' Unticking chkboxDeposit raises its handler when it was ticked, which restores the payment
    ''' layout. Resetting lblInvoiceID to "0" and lblAmountDue to 0 sends the next saveinfo to the
    ''' credit branch until an invoice is chosen again.
    ''' </summary>
    Private Sub cleaner()
        txtAmountPaid.Text = ""
        chkboxDeposit.Checked = False
        lblAmountDue.Text = 0
        lblAmountPaid.Text = ""
        lblInvoiceID.Text = "0"
        lblInvoiceNo.Text = "0"
        pnlCheque.Visible = False
        lblPaymentNotes.Text = "Payment Notes:"
        btnAdd.Text = "&Save Payment"

    End Sub
    ''' <summary>
    ''' Fetches the open transport invoices for clID by passing a LogBook holding the client. It
    ''' fills lvInvoices and sums every due into lblTotalDue, which on-account mode uses as its
    ''' total.
    ''' </summary>
    Private Sub loadinvoices()
        Try
            Dim mynclientinvoice As New clientinvoice(0, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, New LogBook(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), True, "", 0, "", False, Nothing, 0, 0, 0, "", 1, Nothing), Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
            Dim amount, totaldue As Decimal
            amount = 0
            lblTotalDue.Text = 0
            Dim nInvoices As ArrayList = mynclientinvoice.selectTransportOpenclientinvoice()
            lvInvoices.Items.Clear()
            For Each sl As clientinvoice In nInvoices

                ' An invoice amount of 0 stops the load. Rows already added stay, lblTotalDue
                ' holds only their dues, and the single-row setup below is skipped.
                If sl.invoiceamount = 0 Then
                    lblMessage.Text = "This client has not been invoiced"
                    Exit Sub
                End If
                Dim item As New ListViewItem(sl.invoicenumber)
                ' Column order is relied on elsewhere by index: 1 destination, 2 invoice amount, 3
                ' due, 4 paid, 5 date, 6 status, 7 invoice ID, 8 log ID, 9 notes. Inserting a
                ' column shifts every reader.
                With item.SubItems
                    .Add(sl.LogBook.Destinationlocation.destinationName)
                    .Add(sl.invoiceamount)
                    .Add(sl.amoundue)
                    .Add(sl.totalamountpaid)
                    .Add(sl.invoicedate)
                    .Add(sl.invoicestatus)
                    .Add(sl.clientinvoiceid)
                    .Add(sl.LogBook.LogID)
                    .Add(sl.notes)
                End With
                ' The running total passes through the label text. Dues of 300 and 450 leave 750.
                lblTotalDue.Text = CDec(lblTotalDue.Text) + sl.amoundue
                lvInvoices.Items.Add(item)

            Next
            ' With exactly one invoice the row is loaded as if clicked. This includes the labels,
            ' invid and lgID, but not oldAmtDue or the charge tooltip.
            If lvInvoices.Items.Count = 1 Then

                txtAmountPaid.Enabled = True
                pnlMain.Enabled = True
                creditFlag = True
                txtAmountPaid.Text = ""
                ErrorProvider1.SetError(txtAmountPaid, "")
                With lvInvoices.Items(0)
                    lblAmountDue.Text = Math.Round(CDec(.SubItems(3).Text), 2)
                    lblOldAmountdue.Text = .SubItems(3).Text
                    NewOldAmtDue = CDec(.SubItems(3).Text)
                    lblAmountPaid.Text = .SubItems(4).Text
                    txtNotes.Text = .SubItems(9).Text
                    lblInvoiceID.Text = .SubItems(7).Text
                    lblInvoiceNo.Text = .SubItems(0).Text

                    invid = CInt(.SubItems(7).Text)
                    lgID = CInt(.SubItems(8).Text)
                    lblInvoiceAmount.Text = .SubItems(2).Text
                End With

                managecredit()

                Dim idtl As New invoicedetail(0, 0, 0, 0, New clientinvoice(lblInvoiceID.Text, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing), Nothing, 0, "", 0, 0, Nothing)
                Dim invoiceDetList As ArrayList = idtl.selectTransportclientinvoicedetail()
                Dim toolTipMsg As String = ""
                ' Details are fetched here only to flag an invoice with none in the tooltip.
                If invoiceDetList.Count = 0 Then
                    ToolTip1.SetToolTip(lvInvoices, "No Details Retrieved")
                Else
                End If
                If CDbl(lblAmountPaid.Text) > 0 Then
                    pnlAmountpaid.Visible = True
                End If
                pnlMain.Enabled = True
                pnlAmountDue.Enabled = True
                btnAdd.Text = "&Save Payment"
            Else
                ' With zero or several invoices, the on-account box is shown so the whole balance
                ' can be paid at once.
                chkbxAccount.Visible = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvInvoices_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvInvoices.Click
        ' Unticking on-account raises its handler, which restores the payment-notes box before a
        ' single invoice is loaded.
        chkbxAccount.Checked = False
        If chkbxAccount.Checked = True Then
            Exit Sub
        End If

        txtAmountPaid.Enabled = True
        pnlMain.Enabled = True
        creditFlag = True
        txtAmountPaid.Text = ""
        ErrorProvider1.SetError(txtAmountPaid, "")
        Try
            ' Clicking empty space leaves SelectedItems empty, so this throws. The Catch ends the
            ' handler after the box, panel and flag changes above have already run.
            With lvInvoices.SelectedItems(0)
                lblAmountDue.Text = Math.Round(CDec(.SubItems(3).Text), 2)
                lblOldAmountdue.Text = .SubItems(3).Text
                NewOldAmtDue = CDec(.SubItems(3).Text)
                lblAmountPaid.Text = .SubItems(4).Text
                txtNotes.Text = .SubItems(9).Text
                lblInvoiceID.Text = .SubItems(7).Text
                lblInvoiceNo.Text = .SubItems(0).Text

                invid = CInt(.SubItems(7).Text)
                lgID = CInt(.SubItems(8).Text)
                lblInvoiceAmount.Text = .SubItems(2).Text
            End With
            ' Keeps the row's due as first shown, before any amount is typed.
            oldAmtDue = CDec(lblAmountDue.Text)
            btnAdd.Text = "&Save Payment"
            managecredit()
            If CDbl(lblAmountPaid.Text) > 0 Then
                pnlAmountpaid.Visible = True
            End If
            pnlMain.Enabled = True
            pnlAmountDue.Enabled = True
            Dim idtl As New invoicedetail(0, 0, 0, 0, New clientinvoice(lblInvoiceID.Text, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing), Nothing, 0, "", 0, 0, Nothing)
            Dim invoiceDetList As ArrayList = idtl.selectclientinvoicedetail()
            ' Reset for each selected invoice so no amount carries over from a previously clicked
            ' row.
            whtTaxAmt = 0
            Dim toolTipMsg As String = ""
            If invoiceDetList.Count = 0 Then
                ToolTip1.SetToolTip(lvInvoices, "No Details Retrieved")
            Else

                For Each chg As invoicedetail In invoiceDetList

                    Dim allcharges As New charge(chg.mycharge.chargeid, "", chg.mycharge.type, 0, 0, Nothing, 0, New taxtable(chg.mycharge.taxTable.taxTableID, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)

                    ' Each charge adds a tooltip line such as "name | 500 (Tax:25)". The tax part
                    ' appears only when the tax is above zero.
                    toolTipMsg = toolTipMsg & vbNewLine & chg.mycharge.chargename & " | " & chg.chargeamount & IIf(chg.chargetax > 0, " (Tax:" & chg.chargetax & ")", "")
                    Dim item As New ListViewItem(chg.mycharge.chargename)
                    With item.SubItems
                        If chg.chargetax > 0 Then
                            .Add(chg.chargeamount & "( " & chg.chargetax & " )")
                        Else
                            .Add(chg.chargeamount)
                        End If

                        .Add(chg.chargetax)
                        .Add(chg.totalCharge)
                        .Add(clID)
                        .Add(lgID)
                        .Add(chg.mycharge.chargeid)
                        .Add(chg.mycharge.accountItem.Account.accountId)
                        .Add(chg.mycharge.accountItem.AccountItemId)
                        .Add(chg.invoice.clientinvoiceid)
                        .Add(chg.chargeamount)

                    End With

                Next
                ToolTip1.SetToolTip(lvInvoices, toolTipMsg & vbNewLine)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Arrow keys change the selected row without a Click event, so the click logic is run again
    ''' here to keep the labels in step.
    ''' </summary>
    Private Sub lvInvoices_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvInvoices.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then

            lvInvoices_Click(sender, e)

        End If
    End Sub

    ''' <summary>
    ''' Recomputes the remaining due as invoice amount minus (already paid plus entered), with a
    ''' floor of 0. With an invoice of 1000 and 200 paid, entering 300 gives 500 and entering 900
    ''' gives 0. Non-numeric text throws, and the label keeps its last value.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        Try
            If chkboxDeposit.Checked = False Then
                If CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text) >= CDec(lblInvoiceAmount.Text) Then
                    lblAmountDue.Text = 0
                ElseIf CDec(txtAmountPaid.Text) + CDec(lblAmountPaid.Text) < CDec(lblInvoiceAmount.Text) Then
                    lblAmountDue.Text = CDec(lblInvoiceAmount.Text) - (CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text))
                End If
            End If
            btnAdd.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Outside deposit mode an emptied box is refilled with 0, which raises TextChanged again. The
    ''' button is enabled only for a positive amount, and its caption then becomes "Accept Payment".
    ''' </summary>
    Private Sub txtAmountPaid_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtAmountPaid.KeyUp
        Try
            If chkboxDeposit.Checked = False Then
                If txtAmountPaid.Text = "" Then
                    txtAmountPaid.Text = 0
                    btnAdd.Enabled = False
                Else
                    btnAdd.Enabled = True
                End If
            End If
            If CDec(txtAmountPaid.Text) <= 0 Then
                btnAdd.Enabled = False
            Else
                btnAdd.Enabled = True
                btnAdd.Text = "Accept Payment"
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cleaner()
    End Sub
    ''' <summary>
    ''' The currency must be read first because every loader and balance call below is filtered by
    ''' CurrencyId.
    ''' </summary>
    Private Sub AcceptPayment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c As New currency(0, "")
        Dim cc As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Nothing, 0)
        c = c.selectcurrency()
        CurrencyId = c.currencyid

        loadAccountReceivables()
        loadCashTransferFrom()
        cb.loadWithholdingAccounts(cboWitholdingTaxAccount, CurrencyId)
        loadclients()
    End Sub
    ''' <summary>
    ''' Sets invoicediscount from the discount total stored for the invoice in lblInvoiceID,
    ''' starting from 0 so a failed lookup leaves 0.
    ''' </summary>
    Private Sub totalinvoicediscounts()
        Try
            Dim cd As New clientdiscount(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            invoicediscount = 0
            cd.invoice = New clientinvoice(lblInvoiceID.Text, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
            cd = cd.selecttotalinvoicediscounts
            invoicediscount = cd.discountamount

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the due into the current-amount label with the currency symbol, and shows 0 when the
    ''' due is blank.
    ''' </summary>
    Private Sub lblAmountDue_TextChanged(sender As Object, e As EventArgs) Handles lblAmountDue.TextChanged
        Try
            lblCurAmtToPay.Text = CDec(IIf(lblAmountDue.Text = "", 0, lblAmountDue.Text))
            lblCurAmtSymbol.Text = CurSymbol
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' On-account mode copies the total due of all listed invoices into the due, old-due and
    ''' invoice-amount labels. This lets the amount-entry recalculation work against the whole
    ''' balance rather than one invoice.
    ''' </summary>
    Private Sub chkbxAccount_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAccount.CheckedChanged
        ' Clearing deposit first keeps the two modes from being active together.
        chkboxDeposit.Checked = False
        If chkbxAccount.Checked = True Then
            txtPayNotes.Visible = False
            lblPaymentNotes.Visible = False
            lblAmountDue.Text = lblTotalDue.Text
            lblOldAmountdue.Text = lblTotalDue.Text
            lblInvoiceAmount.Text = lblTotalDue.Text
            pnlAmountDue.Visible = False
        Else
            txtPayNotes.Visible = True
            lblPaymentNotes.Visible = True
        End If

        Try
            pnlMain.Enabled = True

            If chkbxAccount.Checked = True Then
                Me.Text = "Client Payment on Account"
                KryptonHeader1.Text = "Customer Payment"

                pnlAmountpaid.Visible = False
                lblClientNo.Visible = False
                txtAmountPaid.Enabled = True
                txtAmountPaid.Text = ""
                ErrorProvider1.SetError(txtAmountPaid, "")
                pnlAmountDue.Visible = False
                lblPayMode.Visible = False

            Else
                cboClient.Visible = True
                lblCboClientName.Visible = True
                Me.Width = 826
                KryptonHeader1.Text = "Customer Payments"
                pnlClientname.Visible = False
            End If


            ' chkboxDeposit was cleared at the start of this handler, so this block only runs if
            ' that change was undone while the handler was running.
            If chkboxDeposit.Checked = True Then
                lblAmountDue.Text = ""
                pnlAmountDue.Visible = False
                pnlAmtToPay.Visible = False
            Else

            End If

            If cboClient.Text = "" And chkboxDeposit.Checked = True Then
                txtAmountPaid.Text = ""

            End If

        Catch ex As Exception
        End Try


    End Sub
    Private Sub txtChequeNumber_TextChanged(sender As Object, e As EventArgs)
        txtAmountPaid.Enabled = True
    End Sub
    ''' <summary>
    ''' Records the chosen debit account and shows the bank or cash panel that matches it. The name
    ''' checks are case-insensitive because both sides are lowered.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            ' The IDs are zeroed first, so a failed cast leaves 0 rather than the previous
            ' account's IDs.
            DrAccountID = 0
            DrAccountItemID = 0
            DraccType = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountType

            DrAccountID = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            DrAccountItemID = DirectCast(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            accountItemName = DirectCast(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountName
            Dim cb As New loadsticombos
            ' Bank-type accounts and the checking item share the checking-bank list. bankID is
            ' taken from whichever bank the loader leaves selected.
            If accountItemName.ToLower = "Checking Account".ToLower() Or DraccType.Contains("Bank") Then
                cb.loadCheckingbanks(cboCashBank, CurrencyId, DrAccountID, DrAccountItemID)
                bankID = DirectCast(cboCashBank.SelectedItem, bank).bankid
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf accountItemName.ToLower() = "Savings Account".ToLower() Then
                cb.loadSavingsbanks(cboCashBank, CurrencyId)
                bankID = DirectCast(cboCashBank.SelectedItem, bank).bankid
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf accountItemName.ToLower = "Cash".ToLower() Then
                ' Cash shows the cash-in-hand balance for the form's currency instead of a bank
                ' list.
                cashBalance()
                pnlCashInHand.Visible = True
                pnlCheque.Visible = False
            End If

            ' An item with no name falls back to the account name. The result is the name passed
            ' when posting.
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub cashBalance()

        Dim ab As New accountItem(0, "", "", 0, Nothing, "")
        ab = ab.selectcashbalance(CurrencyId)
        lblCashInHand.Text = ab.AccountItemBalance

    End Sub
    Private Sub loadCashTransferFrom()

        cb.loadTransferFromAccount(cboCashTransfer, CurrencyId)
    End Sub
    Private Sub KryptonLinkLabel1_LinkClicked(sender As Object, e As EventArgs)
        frmClientInvoiceMCurrency.ShowDialog()
    End Sub

    ''' <summary>
    ''' Applies withholding tax to the selected invoice. It needs invid set by a row, a numeric WHT
    ''' amount and a confirmation. The WHT debit fields and the receivable credit fields are
    ''' whatever the two combos last set.
    ''' </summary>
    Private Sub ApplyMultiWithholdingTax()
        If invid = 0 Then Exit Sub
        If Not IsNumeric(txtWHTAmount.Text) Then
            MsgBox("Please enter WHT Amount")
            Exit Sub
        End If
        If MsgBox("Is the WHT Amount and Date Correct?", vbYesNo, "WHT") = MsgBoxResult.Yes Then
            ' The invoice carries the WHT amount, the date from the date picker and a LogBook
            ' holding the current client.
            Dim clWHT As New clientinvoice(invid, CDec(txtWHTAmount.Text), Nothing, Nothing, New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", dtpDatePaid.Value.Date, "", "", 0, 0, "", 0, 0, New LogBook(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), True, "", 0, "", False, Nothing, 0, 0, 0, "", 1, Nothing), Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
            clWHT.ApplyWHTTransport(DrAccountID_WHT, DrAccountItemID_WHT, DraccType_WHT, DrAccountName_WHT, CrAccountID, CrAccountItemID, CraccType, CrAccountName, 1, CurrencyId)
        Else
            Exit Sub
        End If
    End Sub
    Private Sub loadAccountReceivables()

        cb.loadAccountsReceivable(cboCreditAccount, CurrencyId)
    End Sub
    ''' <summary>
    ''' When the item has a name, it replaces the account name as the WHT debit name.
    ''' </summary>
    Private Sub cboWitholdingTaxAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboWitholdingTaxAccount.SelectedIndexChanged
        DraccType_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, accountItem).Account.accountType
        DrAccountID_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, accountItem).Account.accountId
        DrAccountItemID_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, accountItem).AccountItemId
        DraccountItemName_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, accountItem).AccountItemName
        DrAccountName_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, accountItem).Account.accountName
        If DraccountItemName_WHT <> "" Then DrAccountName_WHT = DraccountItemName_WHT
    End Sub

    Private Sub lnkWithholdingTax_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkWithholdingTax.LinkClicked
        ApplyMultiWithholdingTax()
    End Sub
    ''' <summary>
    ''' Fills the credit fields used by both payment posting and withholding tax, preferring the
    ''' item name over the account name.
    ''' </summary>
    Private Sub cboCreditAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCreditAccount.SelectedIndexChanged
        Try
            ' Zeroed first, so a blank combo or failed cast leaves the credit IDs at 0.
            CrAccountID = 0
            CrAccountItemID = 0
            If Not cboCreditAccount.Text Is "" Then
                CraccType = DirectCast(cboCreditAccount.SelectedItem, accountItem).Account.accountType
                CrAccountID = DirectCast(cboCreditAccount.SelectedItem, accountItem).Account.accountId
                CrAccountItemID = DirectCast(cboCreditAccount.SelectedItem, accountItem).AccountItemId
                CraccountItemName = DirectCast(cboCreditAccount.SelectedItem, accountItem).AccountItemName
                CrAccountName = DirectCast(cboCreditAccount.SelectedItem, accountItem).Account.accountName
                If CraccountItemName <> "" Then CrAccountName = CraccountItemName
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sums amt times each rate in the tax table taxTableID into tottax, rounding to 2 places at
    ''' each step. For 100 with rates 0.05 and 0.025 the total goes 5, then 7.5.
    ''' </summary>
    Private Sub calc_tax(ByVal amt As Decimal)
        Try

            Dim taxvalue As Decimal
            tottax = 0
            Dim tx As New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            tx.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim taxList As ArrayList = tx.selecttaxTableEntry()
            For Each sst As taxTableEntry In taxList
                Dim nch As New charge(0, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                ' The charge is built with taxTableID itself, so a table ID of 0 zeroes every rate
                ' and tottax ends at 0.
                If nch.taxTable.taxTableID = 0 Then
                    sst.taxValue = 0
                End If
                tottax = Math.Round(tottax + (amt * sst.taxValue), 2)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Keeps clID in step with the selected client on every index change, including ones made from
    ''' code, for example when the combo is reloaded.
    ''' </summary>
    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        clID = DirectCast(cboClient.SelectedItem, client).clientid

    End Sub

End Class
