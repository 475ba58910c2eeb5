' Records a payment against an open freight invoice and opens a receipt for it. A client is chosen
' from cboClient or found by document number, and loadfreightinvoices fills lvFreight with that
' client's open invoices. Selecting a row copies its columns into labels and into invID and
' currID, then loads the asset accounts for that currency. Choosing an account sets the debit
' account fields and, for bank accounts, bankID and bankCurrID. btnAdd checks the amount against
' lblOldAmountdue and calls saveinfo, which passes those fields to addfreightpayment. All state
' lives in form fields, so a row must be chosen before an account, and an account before the
' amount.
Imports LansaVex
Public Class frmAcceptFreight
    ''' <summary>
    ''' Set by loadLocalCurr when the form loads. btnAdd compares it with bankCurrID to decide
    ''' whether the amount due is scaled by eRate before the over-payment check.
    ''' </summary>
    Dim LocalCurrID As Short
    ''' <summary>
    ''' Attached as userdetail to each payment that saveinfo builds. It is created from myuserid
    ''' with a fixed set of flags.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, _
              False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, _
              True, True, False, True, True, _
              False, False, False, False, False, False, False, False, False, False, False, False)

    Dim chequeFlag, creditFlag As Boolean
    Dim invoicetype As String = ""
    ''' <summary>
    ''' Holds the freightpaymentid returned by a successful addfreightpayment. btnReceipt_Click_1
    ''' opens the receipt with it.
    ''' </summary>
    Dim paymentid As Integer
    ''' <summary>
    ''' The currency symbol of the selected invoice row. cboCashBank_SelectedIndexChanged writes it
    ''' back into lblCurrency.
    ''' </summary>
    Dim frCurrency As String
    Dim AccountID As Integer
    Private crNoteDrAccountID As Short
    Private crNoteDrAccountItemID As Short = 0
    Private crNoteOldAmount As Decimal
    Private crNoteChargeID As Short
    ''' <summary>
    ''' AccountName, accountItemName, DrAccountID, DrAccountItemID, DraccType and bankID are filled
    ''' by the account and bank combos and passed together to addfreightpayment. accountItemName is
    ''' matched, ignoring case, against fixed names to pick the payment mode.
    ''' </summary>
    Dim AccountName As String = ""
    Dim accountItemName As String = ""
    Dim DrAccountID As Short = 0
    Dim DrAccountItemID As Short = 0
    ''' <summary>
    ''' Comes from cboCashBank. It is reset to 0 when a cash account or the origin option is chosen,
    ''' so those payments carry no bank.
    ''' </summary>
    Dim bankID As Short = 0
    Dim DraccType As String = ""
    'for creditNoteDetails
    Dim creditNoteAmt As Decimal = 0
    Dim taxTableID As Short = 0
    Dim tottax As Decimal = 0

    Dim noteID As Integer
    Dim crNoteChargeAmt, crNoteTax As Decimal
    Dim hse As New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, _
                                    False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", _
                                    False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, _
                                    "", "", "", Nothing, "", "", "", "", "", Nothing)

    'currency
    Private currID As Integer
    ''' <summary>
    ''' The freightcurrencyid of the selected invoice, read from column 12 of the row. saveinfo puts
    ''' it into the currency of the invoice it sends.
    ''' </summary>
    Private CurrencyName As String

    ''' <summary>
    ''' The freightinvoiceid of the selected row, read from column 8. saveinfo only saves when this
    ''' or the old amount due is non-zero.
    ''' </summary>
    Dim invID As Integer
    Dim l As New loadsticombos
    ''' <summary>
    ''' cID and cName come from the second constructor and are applied to cboClient and lblClientId
    ''' in the Load handler, after the client list has been filled.
    ''' </summary>
    Dim cID As Integer = 0
    Dim cName As String = ""
    ''' <summary>
    ''' Either "CLIENT" or "DOC", and it selects which query loadfreightinvoices runs. Any other
    ''' value runs no query and leaves _ar as it was.
    ''' </summary>
    Dim searchType As String = ""
    ''' <summary>
    ''' The result of the last invoice query. btnSearchDocNo_Click also reads it to show the client
    ''' of the invoices it found.
    ''' </summary>
    Dim _ar As ArrayList = Nothing
    ''' <summary>
    ''' Starts at 1 and is replaced at load by defaultFreightCurrency. It scales amounts for
    ''' "Freight Local Assets" accounts, and it scales the payment limit when the bank currency
    ''' equals the local currency.
    ''' </summary>
    Dim eRate As Decimal = 1
    Dim fBankID As Integer = 0

    ''' <summary>
    ''' The freightcurrencyid of the chosen bank, or 0 after a cash account or the origin option is
    ''' chosen.
    ''' </summary>
    Dim bankCurrID As Short
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Stores only the preset client here. It is applied in the Load handler because cboClient is
    ''' filled there.
    ''' </summary>
    Public Sub New(ByVal pclientid As Integer, ByVal _clientname As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        cID = pclientid
        cName = _clientname

        If lvFreight.Items.Count > 1 Then
            lblAmountPaid.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' Sets or clears ErrorProvider marks on the client combo and the amount box. It only marks the
    ''' controls and does not stop the caller, so saving goes on either way.
    ''' </summary>
    Private Sub myerrors()

        'Client
        If cboClient.Text = "" Then
            ErrorProvider1.SetError(cboClient, "Please select client to accept payment from")
        Else
            ErrorProvider1.SetError(cboClient, "")
        End If

        'amount paid
        If Me.txtAmountPaid.Text = "" Then
            ErrorProvider1.SetError(txtAmountPaid, "Please enter amount paid")
        Else
            ErrorProvider1.SetError(txtAmountPaid, "")
        End If

    End Sub


    ''' <summary>
    ''' Client ids are copied into labels because loadfreightinvoices and loadclienthousecredits
    ''' parse lblClientId as an integer. The list and the amount are cleared and btnAdd is disabled
    ''' until an account and an amount are chosen again.
    ''' </summary>
    Private Sub cboClient_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClient.SelectionChangeCommitted
        Try
            searchType = "CLIENT"
            lblClientNo.Text = CType(cboClient.SelectedItem, client).clientnumber
            lblClientId.Text = CType(cboClient.SelectedItem, client).clientid

            lvFreight.Items.Clear()
            txtAmountPaid.Text = ""

            btnAdd.Enabled = False

            loadfreightinvoices()

            If lvFreight.Items.Count > 1 Then
                lblAmountPaid.Text = 0
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Validation runs in a fixed order: confirm the date, require an account for destination
    ''' payments, reject over-payment, require a non-zero amount, then confirm an under-payment
    ''' before saving.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            If MsgBox("Is the date correct? ", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Check Date") = MsgBoxResult.No Then
                Return

            End If

            'TRANSFER FROM  
            If cboCashTransfer.Text = "" And rbDestination.Checked = True Then
                Exit Sub
            End If

            ' With bank and local currency equal, the limit is the amount due times eRate. For
            ' example, due 100 with eRate 1.5 allows up to 150; otherwise the limit is 100. If the
            ' amount is empty, CType throws here and the Catch lets flow reach the empty check
            ' below.
            If bankCurrID = LocalCurrID Then
                If CType(Me.txtAmountPaid.Text, Decimal) > (CType(Me.lblOldAmountdue.Text, Decimal) * eRate) Then
                    MsgBox("Cannot accept amount more than amountdue", MsgBoxStyle.Information, "")
                    Me.txtAmountPaid.Focus()
                    Exit Sub
                End If
            Else
                If CType(Me.txtAmountPaid.Text, Decimal) > CType(Me.lblOldAmountdue.Text, Decimal) Then
                    MsgBox("Cannot accept amount more than amountdue", MsgBoxStyle.Information, "")
                    Me.txtAmountPaid.Focus()
                    Exit Sub
                End If
            End If
        Catch ex As Exception

        End Try

        myerrors()
        Try
            If lblAmountDue.Text = "" Then
                lblAmountDue.Text = 0
            End If

            If lblAmountPaid.Text = "" Then
                lblAmountPaid.Text = 0
            End If

            ' OrElse stops before CDec when the text is empty or "0", so CDec only sees a
            ' non-empty amount.
            If Me.txtAmountPaid.Text = "" OrElse Me.txtAmountPaid.Text = "0" OrElse CDec(txtAmountPaid.Text) = 0 Then
                lblMessage.Text = "Please enter amount paid"
                Exit Sub
            End If
            'If paid amount is less than amount due
            If CType(Me.txtAmountPaid.Text.Trim, Decimal) < CType(Me.lblOldAmountdue.Text, Decimal) Then
                If MsgBox("Please check amount entered, continue?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Check Amount") = MsgBoxResult.No Then
                    Exit Sub
                Else
                    saveinfo()
                End If
            Else
                saveinfo()
            End If


        Catch ex As Exception
        End Try
    End Sub
    Private Sub saveinfo()
        myerrors()

        Try
            ' Or evaluates both sides, so lblOldAmountdue must parse even when invID is set.
            If Not invID = 0 Or Not CType(Me.lblOldAmountdue.Text, Decimal) = 0 Then
                Dim freightpaymentobj As New freightpayment(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, _
                                                            Nothing, "")

                freightpaymentobj.amountpaid = CType(Me.txtAmountPaid.Text, Decimal)

                freightpaymentobj.userdetail = auser
                freightpaymentobj.Amountdue = CType(Me.lblOldAmountdue.Text, Decimal)
                freightpaymentobj.datepaid = Me.dtpDatePaid.Value.Date

                'check if account is cash
                If accountItemName.ToLower = "Freight Sterling Cash".ToLower Or accountItemName.ToLower = "Freight Local Cash".ToLower Then
                    freightpaymentobj.paymentmode = "CASH"
                ElseIf accountItemName.ToLower = "Sterling Bank Account".ToLower Or accountItemName.ToLower = "Freight Local Account".ToLower Then
                    'check if its cheque
                    freightpaymentobj.paymentmode = "CHEQUE"
                ElseIf rbOrigin.Checked Then
                    freightpaymentobj.paymentmode = "ORIGIN"
                    ' Origin payments clear the debit account and bank so addfreightpayment gets
                    ' zeros for them.
                    DrAccountID = 0
                    bankID = 0
                    DrAccountItemID = 0
                End If
                ' Only the invoice id and its currency (currID and the lblCurrency symbol) matter
                ' here; the other constructor arguments are empty placeholders.
                freightpaymentobj.invoice = New freightinvoice(invID, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", _
                                           0, 0, "", 0, New Freight(0, 0, New freightcurrency(currID, "", 0, lblCurrency.Text, Nothing, Nothing, "", ""), Nothing, _
                                                            0, 0, 0, "", 0, Nothing, 0, 0, 0, 0, "", Nothing, Nothing, 0, _
                                                            0, 0, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, 0, _
                                                            0, 0), 0, 0)

                ' The cheque number is attached whatever the payment mode; choosing the origin
                ' option empties txtChequeNo.
                Dim ch As New chequenumber(0, Me.txtChequeNo.Text, "", Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)
                freightpaymentobj.cheque = ch

                Dim addpayment As New freightpayment(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, Nothing, "")

                ' A Nothing result returns with no message, while an exception is shown in the
                ' Catch below.
                addpayment = freightpaymentobj.addfreightpayment(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName)

                ' On success the invoice list is reloaded, the inputs are cleared and pnlMain is
                ' disabled until lvFreight_Click enables it again for the next row.
                If Not addpayment Is Nothing Then
                    paymentid = addpayment.freightpaymentid
                    Me.btnReceipt.Enabled = True
                    loadfreightinvoices()
                    cleaner()
                    Me.pnlMain.Enabled = False
                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox("Payment was not saved: " & ex.Message, MsgBoxStyle.Critical, "Payment")
        End Try
    End Sub
    ''' <summary>
    ''' Resets the amounts and the selected invoice but keeps the account and bank fields, so they
    ''' carry over to the next payment unless a new account is chosen.
    ''' </summary>
    Private Sub cleaner()
        Me.txtAmountPaid.Text = ""
        Me.lblAmountDue.Text = 0
        Me.lblAmountPaid.Text = ""
        invID = "0"
        lblInvoiceNo.Text = "0"
        Me.pnlCheque.Visible = False
        lblCredits.Text = 0
        lblPreviouscredit.Text = 0

    End Sub

    ''' <summary>
    ''' Has no Handles clause; the receipt button is wired to btnReceipt_Click_1.
    ''' </summary>
    Private Sub btnReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Close()
            Dim cRC As New UIReceipt(CType(Me.lblID.Text, Integer))
            cRC.MdiParent = MainForm1
            cRC.WindowState = FormWindowState.Maximized
            cRC.Show()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Column layout of each row: the item text is the currency symbol, 3 charge, 4 paid, 5 due, 8
    ''' invoice id, 9 norrarix id, 10 notes, 12 currency id. With nothing selected, Item(0) throws
    ''' and the Catch leaves pnlMain enabled.
    ''' </summary>
    Private Sub lvFreight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvFreight.Click
        Me.pnlMain.Enabled = True
        creditFlag = True
        Try
            With Me.lvFreight.SelectedItems.Item(0)
                lblAmountDue.Text = .SubItems(5).Text
                ' lblOldAmountdue keeps the original due as the payment limit, while lblAmountDue
                ' is recalculated as the amount is typed.
                lblOldAmountdue.Text = .SubItems(5).Text
                lblAmountPaid.Text = .SubItems(4).Text
                txtNotes.Text = .SubItems(10).Text
                invID = CType(.SubItems(8).Text, Integer)
                lblInvoiceNo.Text = .SubItems(8).Text
                lblOHseID.Text = .SubItems(9).Text

                lblInvoiceAmount.Text = .SubItems(3).Text
                lblCurr1.Text = .Text
                lblCurr2.Text = .Text
                lblCurrency.Text = .Text
                lblFreightCurrency.Text = .Text
                frCurrency = .Text
                currID = .SubItems(12).Text
            End With
            ' Reloads the asset accounts for the new row's currency symbol, because the account
            ' list depends on the invoice currency.
            loadCashTransferFrom()

            If CType(Me.lblAmountPaid.Text, Double) > 0 Then
                Me.pnlAmountpaid.Visible = True
            End If

            Me.pnlMain.Enabled = True
            Me.pnlAmountDue.Enabled = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Looks up house credits by the client id and norrarix id held in the labels. The first result
    ''' goes to lblCredits, or 0 when there are none.
    ''' </summary>
    Private Sub loadclienthousecredits()
        Try
            Dim clientcreditpaymentobj As New clientcreditpayment(0, 0, Nothing, New client(CType(lblClientId.Text, Integer), "", "", "", _
                                                                                            "", "", "", "", "", "", 0, _
                                                                                            1, "", Nothing, "", _
                                                                                            0, False, "", "", Nothing, 0), _
                                                                                            Nothing, "", Nothing, _
                                                                                            New norrarix(CType(Me.lblOHseID.Text, Integer), Nothing, _
                                                                                                    "", Nothing, "", 0, 0, _
                                                                                                    "", "", Nothing, Nothing, _
                                                                                                    False, False, "", Nothing, _
                                                                                                    Nothing, Nothing, _
                                                                                                    Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, _
                                                                                                    0, 0, "", "", "", False, New Date, New Date, _
                                                                                                    Nothing, "PREPAID", Nothing, Nothing, New DateTime, _
                                                                                                    "", "", "", Nothing, "", "", "", "", "", Nothing), _
                                                                                                    "")

            ' The argument 1 is passed as is to selecthousecredits.
            Dim ar As ArrayList = clientcreditpaymentobj.selecthousecredits(1)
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
    ''' <summary>
    ''' Moving the selection with the arrow keys raises no Click, so KeyUp runs the click handler
    ''' after the selection has moved.
    ''' </summary>
    Private Sub lvFreight_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvFreight.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvFreight_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Remaining due = invoice amount − (already paid + typed), and an empty box counts as 0.
    ''' Example: invoice 500, paid 200, typed 100 gives 200; with eRate 2 a local-assets account
    ''' also shows 500×2 − (200×2 + 100×2) = 400.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        Try
            ' This first branch is taken on over-payment, where the due goes negative; typing 400
            ' in the example above gives −100.
            If CDec(lblAmountPaid.Text) + CDec(IIf(Me.txtAmountPaid.Text = "", 0, Me.txtAmountPaid.Text)) > CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) Then
                If DraccType = "Freight Local Assets" Then
                    'convert
                    lblAmountDue.Text = CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) - (CDec(lblAmountPaid.Text) + CDec(IIf(Me.txtAmountPaid.Text = "", 0, Me.txtAmountPaid.Text)))
                    lblConvertedAmtDue.Text = (CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) * eRate) - (CDec(lblAmountPaid.Text) * eRate + CDec(IIf(Me.txtAmountPaid.Text = "", 0, Me.txtAmountPaid.Text)) * eRate)
                Else
                    lblAmountDue.Text = CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) - (CDec(lblAmountPaid.Text) + CDec(IIf(Me.txtAmountPaid.Text = "", 0, Me.txtAmountPaid.Text)))
                End If
            ElseIf (CDec(IIf(Me.txtAmountPaid.Text = "", 0, Me.txtAmountPaid.Text)) + CDec(Me.lblAmountPaid.Text)) <= CDec(Me.lblInvoiceAmount.Text) Then
                If DraccType = "Freight Local Assets" Then
                    'convert
                    lblAmountDue.Text = CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) - (CDec(lblAmountPaid.Text) + CDec(IIf(Me.txtAmountPaid.Text = "", 0, Me.txtAmountPaid.Text)))
                    lblConvertedAmtDue.Text = (CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) * eRate) - (CDec(lblAmountPaid.Text) * eRate + CDec(IIf(Me.txtAmountPaid.Text = "", 0, Me.txtAmountPaid.Text)) * eRate)
                Else
                    lblAmountDue.Text = CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) - (CDec(lblAmountPaid.Text) + CDec(IIf(Me.txtAmountPaid.Text = "", 0, Me.txtAmountPaid.Text)))
                End If
            End If

            ' btnAdd needs either an account chosen in cboCashTransfer or the origin option, which
            ' sets accountItemName to "ORIGIN".
            If cboCashTransfer.Text.Length > 0 Or accountItemName.ToLower = "ORIGIN".ToLower Then
                btnAdd.Enabled = True
            Else
                btnAdd.Enabled = False
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Has no Handles clause. It sets the due to 0 instead of a negative number, clears amounts
    ''' above lblOldAmountdue, and enables btnAdd only for a positive amount.
    ''' </summary>
    Private Sub txtAmountPaid_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            If Me.txtAmountPaid.Text = "" Then
                txtAmountPaid.Text = 0
                Me.btnAdd.Enabled = False
            Else
                btnAdd.Enabled = True
            End If
            If (CDec(lblAmountPaid.Text) + CDec(Me.txtAmountPaid.Text)) >= CDec(Me.lblInvoiceAmount.Text) Then
                lblAmountDue.Text = 0
            ElseIf (CDec(Me.txtAmountPaid.Text) + CDec(Me.lblAmountPaid.Text)) < CDec(Me.lblInvoiceAmount.Text) Then
                lblAmountDue.Text = CDec(Me.lblInvoiceAmount.Text) - (CDec(Me.lblAmountPaid.Text) + CDec(Me.txtAmountPaid.Text))
            End If
            If CType(Me.txtAmountPaid.Text, Decimal) > CType(Me.lblOldAmountdue.Text, Decimal) Then
                MsgBox("Cannot accept amount more than amount due", MsgBoxStyle.Information, "Payment")
                txtAmountPaid.Text = ""
                Me.txtAmountPaid.Focus()
                btnAdd.Enabled = False
                Exit Sub
            End If
            If CType(txtAmountPaid.Text, Decimal) > 0 Then
                Me.btnAdd.Enabled = True
            Else
                btnAdd.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cleaner()
    End Sub
    Public Sub loadfreightclients()
        Dim a As New loadsticombos
        a.loadclients4FreightPayment(cboClient)
    End Sub
    ''' <summary>
    ''' The CLIENT query uses the client id in lblClientId; the DOC query uses txtDocNo as the
    ''' document number inside an OceanMaster.
    ''' </summary>
    Private Sub loadfreightinvoices()
        'this loads open freight invoices
        Try
            If searchType = "CLIENT" Then
                Dim FreightInvoicesobj As New freightinvoice(0, 0, Nothing, New LansaVex.client(CType(Me.lblClientId.Text, Integer), "", "", "", _
                                                                                                 "", "", "", "", "", "", _
                                                                                                 0, 1, "", Nothing, "", _
                                                                                                 0, False, "", "", Nothing, 0), _
                                                                                                 Nothing, "", Nothing, "", "", 0, 0, "", 0, _
                                                                                                 Nothing, 0, 0)
                _ar = FreightInvoicesobj.selectopenfreightinvoice()
            ElseIf searchType = "DOC" Then
                Dim fc As New freightinvoice(0, 0, New norrarix(0, Nothing, "", _
                                                      New OceanMaster(0, Nothing, "", 0, "", Me.txtDocNo.Text, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, _
                                                                      Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", _
                                                                      Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, _
                                                                      Nothing, False, Nothing, "", 7), _
                                                      "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, _
                                                      True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", _
                                                      Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), _
                                                      Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, _
                                                      Nothing, 0, 0)
                _ar = fc.selectopenfreightinvoiceDocNo()
            End If
            lvFreight.Items.Clear()

            For Each fre As freightinvoice In _ar
                ' An invoice with a zero charge is not listed. Later invoices are still listed.
                If fre.freightcharge = 0 Then
                    Me.lblMessage.Text = "This client has not been invoiced"
                    Continue For
                End If
                ' SubItems are added in this order, so the column indexes used by lvFreight_Click
                ' and the single-row block below depend on it.
                Dim ls As New ListViewItem(fre.Freight.myfreightcurrency.currencysymbol)
                With ls.SubItems
                    .Add(fre.norrarix.oceanmaster.bookingnumber)
                    .Add(fre.norrarix.billoflading)
                    .Add(fre.freightcharge)
                    .Add(fre.freightchargepaid)
                    .Add(fre.amoundue)
                    .Add(fre.invoicedate)
                    .Add(fre.invoicestatus)
                    .Add(fre.freightinvoiceid)
                    .Add(fre.norrarix.norrarixid)
                    .Add(fre.notes)
                    .Add(fre.Freight.myfreightcurrency.freightcurrency)
                    .Add(fre.Freight.myfreightcurrency.freightcurrencyid)
                    .Add(fre.Freight.myfreightcurrency.exchangerate)
                End With
                lvFreight.Items.Add(ls)
            Next
            ' The "not invoiced" message is cleared once at least one invoice is listed.
            If lvFreight.Items.Count > 0 AndAlso Me.lblMessage.Text = "This client has not been invoiced" Then Me.lblMessage.Text = ""

            ' A single open invoice is selected automatically with the same column mapping as
            ' lvFreight_Click. This block does not set lblCurr1 or lblCurr2, and it shows
            ' pnlAmountDue instead of enabling it.
            If lvFreight.Items.Count = 1 Then
                'take item
                With Me.lvFreight.Items(0)
                    Me.lblAmountDue.Text = .SubItems(5).Text
                    Me.lblOldAmountdue.Text = .SubItems(5).Text
                    Me.lblAmountPaid.Text = .SubItems(4).Text
                    Me.txtNotes.Text = .SubItems(10).Text
                    invID = CType(.SubItems(8).Text, Integer)
                    Me.lblInvoiceNo.Text = .SubItems(8).Text
                    Me.lblOHseID.Text = .SubItems(9).Text

                    Me.lblInvoiceAmount.Text = .SubItems(3).Text
                    Me.lblCurrency.Text = .Text
                    Me.lblFreightCurrency.Text = .Text
                    frCurrency = .Text
                    currID = .SubItems(12).Text

                End With

                If CType(Me.lblAmountPaid.Text, Double) > 0 Then
                    Me.pnlAmountpaid.Visible = True
                End If

                Me.pnlMain.Enabled = True
                Me.pnlAmountDue.Visible = True
                loadCashTransferFrom()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The local currency and eRate are read before the client list is filled; the preset client is
    ''' then shown by its name and id.
    ''' </summary>
    Private Sub frmAcceptFreight_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        loadLocalCurr()
        defaultFreightCurrency()
        loadfreightclients()
        If cID > 0 Then
            cboClient.Text = cName
            lblClientId.Text = cID
        End If
    End Sub
    ''' <summary>
    ''' eRate is the default freight set-up currency's rate and is used for every conversion on this
    ''' screen, whatever the invoice's own currency. It stays 1 while Freight Setup names no default.
    ''' </summary>
    Private Sub defaultFreightCurrency()
        ' This instance is only used to call DefaultFreightSetUpCurrency; a Nothing result keeps
        ' the current eRate.
        Dim dcur As New freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
        dcur = dcur.DefaultFreightSetUpCurrency
        If dcur IsNot Nothing Then eRate = dcur.exchangerate
    End Sub
    ''' <summary>
    ''' selectcurrency gives the local currency; its id goes to LocalCurrID and its name is shown as
    ''' a prefix on local balances.
    ''' </summary>
    Private Sub loadLocalCurr()
        Dim lc As New currency(0, "")
        lc = lc.selectcurrency()
        LocalCurrID = lc.currencyid
        lblLocalCurrency.Text = lc.currencyname
    End Sub
    ''' <summary>
    ''' Lists each freight currency with its rate and id in lvExchangeRate and shows the
    ''' exchange-rate panel.
    ''' </summary>
    Private Sub loadExchangeRates()
        Dim lv As ListViewItem
        pnlExchangeRate.Visible = True
        lvExchangeRate.Items.Clear()
        Dim loadcodesobj As New freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
        Dim ar As ArrayList = loadcodesobj.seelectfreightcurrency()
        For Each r As freightcurrency In ar
            lv = New ListViewItem(r.freightcurrency)
            With lv.SubItems
                .Add(r.exchangerate)
                .Add(r.freightcurrencyid)
            End With
            lvExchangeRate.Items.Add(lv)
        Next
    End Sub
    ''' <summary>
    ''' Fills cboCashTransfer with asset accounts filtered by the currency symbol currently in
    ''' lblCurrency.
    ''' </summary>
    Private Sub loadCashTransferFrom()
        Dim l As New loadsticombos
        l.loadFreightAssets(cboCashTransfer, lblCurrency.Text)
    End Sub


    ''' <summary>
    ''' The receipt is for the payment just saved; paymentid stays 0 if no save has succeeded.
    ''' </summary>
    Private Sub btnReceipt_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceipt.Click
        'open forms and close this form
        Dim rc As New UIFreightReceipt(paymentid)
        rc.MdiParent = MainForm1
        rc.WindowState = FormWindowState.Maximized
        rc.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clearing the ids first means a failed cast leaves both ids at 0 instead of the previous
    ''' account's ids.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            DrAccountID = 0
            DrAccountItemID = 0
            DraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            DrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            DrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            accountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName

            'check id there is a name
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If
            Dim l As New loadsticombos
            'get exchange rate
            If DraccType = "Freight Local Assets" Then
                pnlLocalConvert.Visible = True
                ' Converted due is rounded to 2 places; for example, due 120.456 with eRate 1.2
                ' gives 144.5472, shown as 144.55.
                lblConvertedAmtDue.Text = Math.Round((eRate * CDec(lblAmountDue.Text)), 2)
            Else
                pnlLocalConvert.Visible = False

            End If
            ' Bank accounts load their banks and the cheque balance; the two cash accounts show
            ' the cash balance and reset bankID and bankCurrID to 0.
            If accountItemName.ToLower = "Sterling Bank Account".ToLower Or accountItemName.ToLower = "Freight Local Account".ToLower Then
                l.loadFreightBanks(Me.cboCashBank, DrAccountID)
                If accountItemName.ToLower = "Sterling Bank Account".ToLower Then
                    ChequeSterlingBalance()
                Else
                    ChequeFreightLocalAccountBalance()
                End If
                Me.pnlCheque.Visible = True
                Me.pnlLocalBank.Visible = True
                Me.pnlCashInHand.Visible = False
            ElseIf accountItemName.ToLower = "Freight Sterling Cash".ToLower Then

                cashSterlingBalance()
                Me.pnlCashInHand.Visible = True
                Me.pnlCheque.Visible = False
                Me.pnlLocalBank.Visible = False
                bankID = 0
                bankCurrID = 0
            ElseIf accountItemName.ToLower = "Freight Local Cash".ToLower Then
                FreightLocalcashBalance()
                Me.pnlCashInHand.Visible = True
                Me.pnlCheque.Visible = False
                Me.pnlLocalBank.Visible = False
                bankID = 0
                bankCurrID = 0

            End If
            ' The amount box opens once an account is chosen, and btnAdd reflects any amount
            ' already typed.
            Me.txtAmountPaid.Enabled = True
            If CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) > 0 Then
                Me.btnAdd.Enabled = True
            Else
                Me.btnAdd.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows the balance that selectcashbalance(1) returns in lblCashInHand.
    ''' </summary>
    Private Sub cashBalance()
        Dim C As New accountItem(0, "", "", 0, Nothing, "")
        C = C.selectcashbalance(1)
        Me.lblCashInHand.Text = C.AccountItemBalance
    End Sub

    ''' <summary>
    ''' Picks the bank list by AccountName and takes the bank selected after loading. It runs after
    ''' the add-bank dialog closes.
    ''' </summary>
    Private Sub loadBanks()
        If AccountName.ToLower = "Sterling Bank Account".ToLower Then
            l.loadSterlingbanks(Me.cboCashBank)
            bankID = CType(Me.cboCashBank.SelectedItem, bank).bankid
            pnlCheque.Visible = True
            pnlCashInHand.Visible = False
        ElseIf AccountName.ToLower = "Dollar Bank Account".ToLower Then
            l.loadDollarbanks(Me.cboCashBank)
            bankID = CType(Me.cboCashBank.SelectedItem, bank).bankid
            pnlCheque.Visible = True
            pnlCashInHand.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Each balance helper below reads one balance from cashtransactions into a label; the freight
    ''' local ones add the local currency name in front.
    ''' </summary>
    Private Sub cashDollarBalance()
        Dim C As New cashtransactions(0, 0, Nothing)
        C = C.selectDollarcashbalance()
        lblCashInHand.Text = C.cashbalance
    End Sub
    Private Sub cashSterlingBalance()
        Dim C As New cashtransactions(0, 0, Nothing)
        C = C.selectSterlingcashbalance()
        lblCashInHand.Text = C.cashbalance
    End Sub
    Private Sub FreightLocalcashBalance()
        Dim C As New cashtransactions(0, 0, Nothing)
        C = C.selectFreightLocalCashBalance()
        lblCashInHand.Text = Me.lblLocalCurrency.Text & "  " & C.cashbalance
    End Sub
    Private Sub ChequeSterlingBalance()
        Dim C As New cashtransactions(0, 0, Nothing)
        C = C.selectSterlingBankAccount()
        lblChequeAmount.Text = C.cashbalance
    End Sub
    Private Sub ChequeFreightLocalAccountBalance()
        Dim C As New cashtransactions(0, 0, Nothing)
        C = C.selectFreightLocalAccount()
        lblChequeAmount.Text = Me.lblLocalCurrency.Text & "  " & C.cashbalance
    End Sub

    ''' <summary>
    ''' Destination payments must choose an account before the amount can be entered. Otherwise
    ''' accountItemName becomes "ORIGIN", which the amount handler accepts for enabling btnAdd.
    ''' </summary>
    Private Sub rbDestination_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDestination.CheckedChanged

        If rbDestination.Checked Then
            cboCashTransfer.Visible = True
            txtAmountPaid.Enabled = False
            Me.btnAdd.Enabled = False
        Else
            cboCashTransfer.Visible = False
            accountItemName = "ORIGIN"
            txtAmountPaid.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clears the bank, account and cheque selections so that saveinfo sends zero ids for an origin
    ''' payment.
    ''' </summary>
    Private Sub rbOrigin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOrigin.CheckedChanged
        If rbOrigin.Checked Then
            cboCashBank.Text = ""
            cboCashTransfer.Text = ""
            bankID = 0
            bankCurrID = 0
            DrAccountID = 0
            DrAccountItemID = 0
            txtChequeNo.Text = ""
            loadCashTransferFrom()
            AccountName = ""
            pnlCashInHand.Visible = False
            Me.pnlCheque.Visible = False

        End If
    End Sub

    Private Sub lnkBank_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBank.LinkClicked
        AddBank.ShowDialog()
        loadBanks()
    End Sub
    ''' <summary>
    ''' Runs the document-number search: it reloads clients, clears inputs, loads invoices and
    ''' rates, then writes each found invoice's client into cboClient, so the last one remains.
    ''' </summary>
    Private Sub btnSearchDocNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchDocNo.Click
        Try
            If txtDocNo.Text.Length > 0 Then
                searchType = "DOC"
                loadfreightclients()
                cleaner()
                loadfreightinvoices()
                loadExchangeRates()
                For Each i As freightinvoice In _ar

                    cboClient.Text = i.client.name & " [ " & i.client.clientnumber & " ]"
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Changing the client reloads the exchange-rate list.
    ''' </summary>
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        loadExchangeRates()
    End Sub

    ''' <summary>
    ''' After the currency dialog closes, the rates and the local currency are reloaded; eRate keeps
    ''' the value read at load.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkChangeExchange.LinkClicked
        UIManageCurrency.ShowDialog()
        loadExchangeRates()
        loadLocalCurr()
    End Sub

    Private Sub pnlLocalBank_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlLocalBank.Paint

    End Sub

    Private Sub cboBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Sets the bank and its currency for the over-payment check in btnAdd and restores the invoice
    ''' symbol in lblCurrency. The amount box opens only for a bank id above 0.
    ''' </summary>
    Private Sub cboCashBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashBank.SelectedIndexChanged
        Try
            bankID = CType(Me.cboCashBank.SelectedItem, bank).bankid
            lblCurrency.Text = frCurrency
            bankCurrID = CType(Me.cboCashBank.SelectedItem, bank).Currency.freightcurrencyid
            If DraccType = "Freight Local Assets" Then
                pnlLocalConvert.Visible = True
                lblConvertedAmtDue.Text = Math.Round((eRate * CDec(lblAmountDue.Text)), 2)

            Else
                pnlLocalConvert.Visible = False

            End If
            If bankID > 0 Then
                Me.txtAmountPaid.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
