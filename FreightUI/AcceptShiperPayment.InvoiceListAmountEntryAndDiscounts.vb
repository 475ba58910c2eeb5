' Runs the invoice side of the shipper payment form: it finds a shipping agent by master bill of
' lading, lists that agent's open invoices, and turns the entered payment into an updated amount
' due, change and button state. Choosing an invoice, either by click, arrow keys or automatically
' when only one exists, copies its ListView columns into labels. It then resets discounts, loads
' credits and applies any invoice currency. The entry handlers read those labels plus shared
' fields such as shipperID, masterID, depositpayment, CurRate and CurSymbol. They rely on
' late-bound conversion between label text and numbers, and swallow conversion errors.
Imports LansaVex

Partial Public Class AcceptShiperPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every click and focus, so the list is rebuilt each time and only Cheque and Cash can
    ''' be picked; Deposit can only arrive by setting the text in code.
    ''' </summary>
    Private Sub cboPayMode_Click(sender As Object, e As EventArgs) Handles cboPayMode.Click, cboPayMode.GotFocus
        cboPayMode.Items.Clear()
        cboPayMode.Items.Add("Cheque")
        cboPayMode.Items.Add("Cash")
    End Sub
    ''' <summary>
    ''' Fills lvInvoices for the agent in shipperID, which selectShipperbyBL must set first; only
    ''' the agent id is passed to the query object.
    ''' </summary>
    Private Sub loadinvoices()
        Try
            Dim nship As New shipperinvoice(Nothing, Nothing, Nothing, New shippingagent(shipperID, "", "", "", "", "", "", "", ""), Nothing, "", Nothing, "", "", Nothing, Nothing, "", Nothing, Nothing)
            ' Running total starts as "0" and each row's amount due is added through CDec, e.g.
            ' dues of 100 and 250.5 leave "350.5".
            lblTotalDue.Text = 0
            Dim lst = nship.selectopenshipperinvoice
            lvInvoices.Items.Clear()
            For Each det As shipperinvoice In lst
                ' A zero-amount invoice stops the load at that row; rows already added stay in the
                ' list and no auto-selection happens.
                If det.invoiceamount = 0 Then
                    lblMessage.Text = "This shippingagent has not been invoiced"
                    Exit Sub
                End If
                ' Column order matters to every reader of these rows: 0 number, 1 bill of lading,
                ' 2 invoice amount, 3 amount due, 4 total paid, 5 date, 6 status, 7 invoice id, 8
                ' master id, 9 notes.
                Dim li As New ListViewItem(det.invoicenumber)
                With li.SubItems
                    .Add(det.oceanmaster.billoflading)
                    .Add(det.invoiceamount)
                    .Add(det.amoundue)
                    .Add(det.totalamountpaid)
                    .Add(det.invoicedate)
                    .Add(det.invoicestatus)
                    .Add(det.shipperinvoiceid)
                    .Add(det.oceanmaster.oceanmasterid)
                    .Add(det.notes)
                End With
                lblTotalDue.Text = CDec(lblTotalDue.Text) + det.amoundue
                lvInvoices.Items.Add(li)
            Next
            ' With a single invoice there is nothing to choose, so it is loaded as if clicked,
            ' mirroring lvInvoices_Click.
            If lvInvoices.Items.Count = 1 Then
                With lvInvoices.Items(0)
                    lblAmountDue.Text = .SubItems(3).Text
                    lblOldAmountdue.Text = .SubItems(3).Text
                    lblAmountPaid.Text = .SubItems(4).Text
                    txtNotes.Text = .SubItems(9).Text
                    lblInvoiceID.Text = .SubItems(7).Text
                    lblInvoiceNo.Text = .SubItems(0).Text
                    masterID = .SubItems(8).Text
                    lblInvoiceAmount.Text = .SubItems(2).Text
                End With
                totalinvoicediscounts()
                loadshippingagenthousecredits()
                managecredit()
                If lblAmountPaid.Text > 0 Then
                    pnlAmountpaid.Visible = True
                End If
                pnlMain.Enabled = True
                ' Set explicitly because the discount TextChanged handlers fire only when the text
                ' actually changes.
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
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Payment")

        End Try
       
    End Sub
    ''' <summary>
    ''' Resets the entry area, copies the selected row's columns into the working labels, and then
    ''' refreshes discounts, credits and currency. lblAmountDue is written before
    ''' loadInvoiceCurrency, so the currency figure is first computed with the previous invoice's
    ''' rate and then corrected.
    ''' </summary>
    Private Sub lvInvoices_Click(sender As Object, e As EventArgs) Handles lvInvoices.Click
        txtAmountPaid.Enabled = True
        pnlMain.Enabled = True
        creditFlag = True
        pnlChange.Visible = False
        txtChange.Text = 0
        txtAmountPaid.Text = ""
        ErrorProvider1.SetError(txtChequeNumber, "")
        ErrorProvider1.SetError(txtAmountPaid, "")
        Try

            ' With no selection this index throws, and the empty Catch leaves the form as just
            ' reset.
            With lvInvoices.SelectedItems(0)
                lblAmountDue.Text = .SubItems(3).Text
                lblOldAmountdue.Text = .SubItems(3).Text
                lblAmountPaid.Text = .SubItems(4).Text
                txtNotes.Text = .SubItems(9).Text
                lblInvoiceID.Text = .SubItems(7).Text
                lblInvoiceNo.Text = .SubItems(0).Text
                masterID = .SubItems(8).Text
                lblInvoiceAmount.Text = .SubItems(2).Text
            End With
            totalinvoicediscounts()
            loadshippingagenthousecredits()
            managecredit()
            If lblAmountPaid.Text > 0 Then
                pnlAmountpaid.Visible = True
            End If
            pnlMain.Enabled = True
            pnlAmountDue.Enabled = True

            If cboPayMode.Text = "Cash" Then
                pnlCashSave.Visible = True
                pnlIntoBank.Visible = False
            End If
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
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reads the invoice's currency as a list of name (0), symbol (1) and rate (2), keyed by the id
    ''' in lblInvoiceID.
    ''' </summary>
    Private Sub loadInvoiceCurrency()
        Dim invS As New shipperinvoice(lblInvoiceID.Text, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, "", Nothing, Nothing)
        Dim lst = invS.shipperinvoiceCurrency
        If (lst.Count > 0) Then

            pnlCurrency.Visible = True
            CurRate = lst(2)
            CurSymbol = lst(1)
            curName = lst(0)
            pnlCurAmtToPay.Visible = True
            lblCurrencyName.Text = curName
            lblRate.Text = CurRate
            lblEnterCurAmount.Text = ""
            lblEnterCurAmount.Text = "Enter Amount( " & CurSymbol & " )"
            ' Foreign amount to pay is local due divided by the rate, e.g. 500 due at rate 2.5
            ' gives 200.
            lblCurAmtToPay.Text = CDec(lblAmountDue.Text) / CurRate
            lblCurAmtSymbol.Text = CurSymbol
        ElseIf lst.Count = 0 Then

            pnlCurrency.Visible = False
            ' A rate of 1 keeps the division in lblAmountDue_TextChanged and the multiplication in
            ' txtCurrencyAmount_TextChanged neutral for local-currency invoices.
            CurRate = 1
            CurSymbol = ""
            curName = ""
            pnlCurAmtToPay.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Arrow keys move the selection without a Click event, so the click logic is replayed to keep
    ''' the labels in step.
    ''' </summary>
    Private Sub lvInvoices_KeyUp(sender As Object, e As KeyEventArgs) Handles lvInvoices.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvInvoices_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Recomputes due on every edit from the invoice amount rather than the current label, so
    ''' repeated keystrokes do not compound: invoice 1000, discount 50, already paid 200, entering
    ''' 300 gives 1000-50-(200+300) = 450, and entering 900 floors it at 0.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(sender As Object, e As EventArgs) Handles txtAmountPaid.TextChanged
        If cboPayMode.Text = "" Then
            cboPayMode.Text = "Cash"
        End If
        Try
            If chkboxDeposit.Checked = False Then
                If CDec(lblAmountDue.Text) >= CDec(lblInvoiceAmount.Text) Then
                    ' Change is offered only for cash; any other mode shows no change here.
                    If cboPayMode.Text = "Cash" And CDec(txtAmountPaid.Text) > CDec(lblAmountDue.Text) Then
                        pnlChange.Visible = True
                        txtChange.Text = CDec(txtAmountPaid.Text) - CDec(lblAmountDue.Text)
                    Else
                        pnlChange.Visible = False
                        txtChange.Text = "0"
                    End If
                End If

                ' Outstanding is left untouched when a deposit payment is in play.
                If depositpayment <= 0 Then
                    If CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text) >= CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text) Then
                        lblAmountDue.Text = 0
                    ElseIf CDec(txtAmountPaid.Text) + CDec(lblAmountPaid.Text) < CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text) Then
                        lblAmountDue.Text = (CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text)) - (CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text))
                    End If
                End If


            End If
            ' A non-numeric or empty entry makes CDec throw before this line, so the Catch skips
            ' enabling Add.
            btnAdd.Enabled = True
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Complements TextChanged with validation and change for typed input. Overpayment is (entered
    ''' + paid) - (invoice - discount), e.g. 1200 + 0 - (1000 - 0) gives change 200.
    ''' </summary>
    Private Sub txtAmountPaid_KeyUp(sender As Object, e As KeyEventArgs) Handles txtAmountPaid.KeyUp
        If cboPayMode.Text = "" Then
            cboPayMode.Text = "Cash"
        End If
        Try
            If chkboxDeposit.Checked = False Then
                If txtAmountPaid.Text = "" Then
                    ' Writing "0" also raises TextChanged, which recalculates the due from a zero
                    ' entry.
                    txtAmountPaid.Text = 0
                    btnAdd.Enabled = False
                Else
                    btnAdd.Enabled = True
                End If

                If depositpayment <= 0 Then
                    If CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text) > CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text) Then
                        pnlChange.Visible = True
                        lblPayMode.Visible = False
                        txtChange.Text = (CDec(txtAmountPaid.Text) + CDec(lblAmountPaid.Text)) - (CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text))
                    Else
                        pnlChange.Visible = False
                        txtChange.Text = "0"
                    End If

                    If CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text) >= CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text) Then
                        lblAmountDue.Text = 0
                    ElseIf CDec(txtAmountPaid.Text) + CDec(lblAmountPaid.Text) < CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text) Then
                        lblAmountDue.Text = (CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text)) - (CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text))
                    End If
                    ' Only cash may exceed what is owed; for other modes Add is disabled and the
                    ' change panel hidden until the amount is lowered.
                    If cboPayMode.Text <> "Cash" And CDec(txtChange.Text) > 0 Then
                        MsgBox("Cannot accept amount more than amount due", MsgBoxStyle.Information, "Payment")
                        txtAmountPaid.Focus()
                        pnlChange.Visible = False
                        btnAdd.Enabled = False
                        Exit Sub
                    End If
                Else
                    ' With a deposit present, change is measured against the label's amount due
                    ' instead of the invoice total.
                    If CDec(txtAmountPaid.Text) > CDec(lblAmountDue.Text) Then
                        pnlChange.Visible = True
                        lblPayMode.Visible = False
                        txtChange.Text = CDec(txtAmountPaid.Text) - CDec(lblAmountDue.Text)
                    End If
                End If

            End If
            ' A zero entry can still go through as a deposit payment when a previous credit exists
            ' and nothing is negative; otherwise Add is disabled.
            If CDec(txtAmountPaid.Text) <= 0 Then
                If lblPreviouscredit.Text > 0 And lblAmountDue.Text >= 0 Then
                    btnAdd.Enabled = True
                    btnAdd.Text = "Accept Deposit Payment"
                Else
                    btnAdd.Text = "Accept Payment"
                    btnAdd.Enabled = False
                End If
                txtChange.Text = 0
                pnlChange.Visible = False
            Else
                btnAdd.Enabled = True
                btnAdd.Text = "Accept Payment"
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnClear_Click(sender As Object, e As EventArgs)
        cleaner()

    End Sub

    ''' <summary>
    ''' Appends the currency name from the currency query to two caption labels, then fills the bank
    ''' lists.
    ''' </summary>
    Private Sub AcceptPayment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cur As New currency(Nothing, "")
        cur = cur.selectcurrency
        lblAmtPaid.Text = lblAmtPaid.Text & " (" & cur.currencyname & "):"
        lblTotInvText.Text = lblTotInvText.Text & " (" & cur.currencyname & "):"
        If cboPayMode.Text = "Cash" Then
            pnlCashSave.Visible = True
        End If
        loadbanks()


    End Sub
    Private Sub loadbanks()
        ' Same helper fills both bank combo boxes.
        Dim cs As New loadsticombos
        cs.loadbanks(cboBank)
        cs.loadbanks(cboBankInto)

    End Sub

    ''' <summary>
    ''' Wired to LostFocus despite its name, so leaving the box with text triggers the lookup;
    ''' pressing Enter triggers it again through txtHouseBL_KeyUp.
    ''' </summary>
    Private Sub txtHouseBL_Enter(sender As Object, e As EventArgs) Handles txtMasterBillofLading.LostFocus
        If txtMasterBillofLading.Text.Length > 0 Then

            selectShipperbyBL()
        End If
    End Sub
    ''' <summary>
    ''' Sets shipperID and the shipper name from the bill-of-lading lookup; with several matches the
    ''' last one wins, and with none the previous shipper stays.
    ''' </summary>
    Private Sub selectShipperbyBL()
        Try
            Dim ship As New shippingagent(Nothing, "", "", "", "", "", "", "", "")
            Dim lst = ship.selectmastershipperbyBL(txtMasterBillofLading.Text)
            If lst.Count = 0 Then
                Exit Sub
            End If
            For Each det As shippingagent In lst
                shipperID = det.shippingagentid
                txtShipperName.Text = det.name
                pnlshippername.Visible = True
                txtAmountPaid.Enabled = True
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtHouseBL_KeyUp(sender As Object, e As KeyEventArgs) Handles txtMasterBillofLading.KeyUp
        If e.KeyCode = Keys.Enter Then
            selectShipperbyBL()
        End If
    End Sub

    ''' <summary>
    ''' Deposit locks the mode box; cheque details are shown for any mode other than Cash or
    ''' Deposit.
    ''' </summary>
    Private Sub cboPayMode_TextChanged(sender As Object, e As EventArgs) Handles cboPayMode.TextChanged
        If cboPayMode.Text = "Deposit" Then
            cboPayMode.Enabled = False
        Else
            cboPayMode.Enabled = True
        End If
        If cboPayMode.Text = "Cash" Or cboPayMode.Text = "Deposit" Then
            pnlCheque.Visible = False
        Else
            pnlCheque.Visible = True
        End If

    End Sub

    Private Sub lnkCustomerCredits_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkCustomerCredits.LinkClicked

    End Sub

    ''' <summary>
    ''' Total payable is total due less total discount, with the discount reset to its default
    ''' first.
    ''' </summary>
    Private Sub totaldiscounts()
        Try
            discounttotal = Nothing
            lblTotalDiscount.Text = discounttotal
            lblTotalInvDue.Text = CDec(lblTotalDue.Text) - CDec(lblTotalDiscount.Text)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Resets the per-invoice discount and shows it; the label's TextChanged handler then sets
    ''' visibility.
    ''' </summary>
    Private Sub totalinvoicediscounts()
        Try
            invoicediscount = Nothing
            lblInvoiceDiscount.Text = invoicediscount
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lblInvoiceDiscount_TextChanged(sender As Object, e As EventArgs) Handles lblInvoiceDiscount.TextChanged
        If lblInvoiceDiscount.Text = 0 Then
            Label23.Visible = False
            lblInvoiceDiscount.Visible = False
        Else
            Label23.Visible = True
            lblInvoiceDiscount.Visible = True
        End If
    End Sub

    Private Sub lblTotalDiscount_TextChanged(sender As Object, e As EventArgs) Handles lblTotalDiscount.TextChanged
        If lblTotalDiscount.Text = 0 Then
            lblTotalDiscount.Visible = False
            Label25.Visible = False
        Else
            lblTotalDiscount.Visible = True
            Label25.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Changing mode discards the entered amount, because the overpayment rules differ between cash
    ''' and cheque; clearing the text raises TextChanged, whose CDec failure is caught.
    ''' </summary>
    Private Sub cboPayMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayMode.SelectedIndexChanged
        If cboPayMode.Text = "Cheque" Then
            pnlCheque.Visible = True
            pnlIntoBank.Visible = True
            pnlCashSave.Visible = False
        Else
            pnlCashSave.Visible = True
            pnlCheque.Visible = False
            pnlIntoBank.Visible = False
        End If
        ErrorProvider1.SetError(txtAmountPaid, "")
        txtAmountPaid.Text = ""
        txtChange.Text = 0
        pnlChange.Visible = False
    End Sub

    ''' <summary>
    ''' Converts a foreign-currency entry into local currency, e.g. 200 at rate 2.5 fills 500;
    ''' setting txtAmountPaid runs its TextChanged recalculation but not its KeyUp checks.
    ''' </summary>
    Private Sub txtCurrencyAmount_TextChanged(sender As Object, e As EventArgs) Handles txtCurrencyAmount.TextChanged
        Try
            If txtCurrencyAmount.Text = "" Then
                txtAmountPaid.Text = CurRate * 0
            End If
            If txtCurrencyAmount.Text.Length > 0 Then
                txtAmountPaid.Text = CurRate * CDec(txtCurrencyAmount.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the foreign amount to pay in step with every change to the local amount due, using
    ''' whatever CurRate currently holds.
    ''' </summary>
    Private Sub lblAmountDue_TextChanged(sender As Object, e As EventArgs) Handles lblAmountDue.TextChanged
        Try
            lblCurAmtToPay.Text = CDec(lblAmountDue.Text) / CurRate
            lblCurAmtSymbol.Text = CurSymbol
        Catch ex As Exception

        End Try
    End Sub
End Class
