' Records a shipper's payment on the payment form, either against an invoice, as a deposit tied to
' a House Bill of Lading, or as a credit when no invoice exists. Choosing a shipper sets
' shipperID, resets the pay controls and loads invoices; managecredit then offsets any stored
' credit against the amount due and sets depositpayment and the pay mode. btnAdd_Click validates
' the entry and calls saveinfo, which picks one of three save paths from chkboxDeposit and the
' invoice labels. Label texts such as lblAmountDue, lblCredits and lblPreviouscredit carry the
' numeric state between these methods, and cleaner resets them to 0 so later Decimal conversions
' succeed.
Imports LansaVex

Partial Public Class AcceptShiperPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every keystroke as well as on a committed pick, so the handler repeats while the
    ''' shipper name is typed.
    ''' </summary>
    Private Sub cboshippingagent_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboShipper.TextChanged, cboShipper.SelectionChangeCommitted
        Try
            lblPayMode.Visible = False
            pnlAmtToPay.Visible = True
            cboPayMode.Text = "Cheque"
            txtAmountPaid.Text = ""
            depositpayment = 0
            ' When no list item is selected, reading shippingagentid fails, and the empty catch
            ' ends the handler before any invoices load.
            shipperID = CType(cboShipper.SelectedItem, shippingagent).shippingagentid

            If chkboxDeposit.Checked = False Then

                loadinvoices()


                ' With two or more invoices listed, the figure labels are reset so none keeps
                ' values from an earlier invoice; with one or none they are left as they were.
                If lvInvoices.Items.Count > 1 Then
                    lblAmountPaid.Text = 0
                    lblAmountDue.Text = ""
                    lblOldAmountdue.Text = ""
                    lblCredits.Text = 0
                    lblPreviouscredit.Text = 0
                End If


                pnlAmountDue.Visible = True
                pnlPrevoiuscredits.Visible = True
            End If
            totaldiscounts()
            ' Deposit mode takes no invoices, so both lists are emptied and the amount-paid panel
            ' is hidden.
            If chkboxDeposit.Checked = True Then
                txtAmountPaid.Text = ""
                pnlAmountpaid.Visible = False
                lvInvoices.Items.Clear()
                lvResults.Items.Clear()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadshippingagenthousecredits()
        Try

            ' The credit lookup is keyed on masterID through the OceanMaster argument, together
            ' with the shipper built from shipperID.
            Dim ashippingagentcreditpaymentobj As New shippercreditpayment(0, 0, Nothing, New LansaVex.shippingagent(shipperID, "", "", "", "", "", "", "", ""), Nothing, "", Nothing, New OceanMaster(masterID, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 7), "")
            Dim avalue As ArrayList = ashippingagentcreditpaymentobj.selectmastercredits


            ' Only the first element of the returned list is used as the available credit, and an
            ' empty list shows 0.
            If avalue.Count <> 0 Then
                lblCredits.Text = CStr(avalue(0))
                lblPreviouscredit.Text = 0
            Else
                lblCredits.Text = 0
                lblPreviouscredit.Text = 0
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub loaddeposits()
        Try
            ' Passing Nothing for the master makes this lookup depend only on the shipper.
            Dim ashippingagentcreditpaymentobj As New shippercreditpayment(0, 0, Nothing, New LansaVex.shippingagent(shipperID, "", "", "", "", "", "", "", ""), Nothing, "", Nothing, Nothing, "")
            Dim avalue As ArrayList = ashippingagentcreditpaymentobj.selectshippercreditpayment()
            lvCreditpayments.Items.Clear()

            For Each vcreditpayment As shippercreditpayment In avalue
                Dim ar As New ListViewItem(CStr(vcreditpayment.shippercreditpaymentid))
                With ar.SubItems
                    .Add(CStr(vcreditpayment.amountpaid))
                    .Add(vcreditpayment.paymentmode)
                    .Add(CStr(vcreditpayment.datepaid))

                End With
                lvCreditpayments.Items.Add(ar)
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click

        If chkboxDeposit.Checked = False Then
            If cboShipper.Text = "" Then
                MsgBox("Please select shippingagent", MsgBoxStyle.Information, "shippingagent")
                Exit Sub
            End If
        End If
        Try
            ' Blocks a part payment while a credit is open, e.g. old due 500, credit 100, paid 300
            ' is refused. A blank or non-numeric lblOldAmountdue makes the conversion throw, and
            ' the check is then skipped silently.
            If CType(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text), Decimal) < CType(lblOldAmountdue.Text, Decimal) And CType(IIf(lblCredits.Text = "", 0, lblCredits.Text), Decimal) > 0 Then
                MsgBox("Cannot accept amount less than available credit if shippingagent has credits", MsgBoxStyle.Information, "")
                txtAmountPaid.Focus()
                Exit Sub
            End If
        Catch ex As Exception

        End Try


        myerrors()
        Try
            ' Blank labels become 0 so the Decimal conversions below do not throw into the empty
            ' catch.
            If lblAmountDue.Text = "" Then
                lblAmountDue.Text = 0
            End If
            If lblAmountPaid.Text = "" Then
                lblAmountPaid.Text = 0
            End If
            If lblOldAmountdue.Text = "" Then
                lblOldAmountdue.Text = 0
            End If
            ' When managecredit has switched the button to accepting a deposit payment, the credit
            ' covers the due and no typed amount is needed.
            If btnAdd.Text <> "Accept Deposit Payment" Then
                ' A zero amount is allowed only when a previous credit exists to apply.
                If txtAmountPaid.Text = "" Or (CType(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text), Decimal) = 0 And CType(lblPreviouscredit.Text, Decimal) = 0) Then
                    lblMessage.Text = "Please enter amount paid"
                    Exit Sub
                End If
            End If

            ' Only cash may exceed the due and produce change. For example, due 200 with a 250
            ' cheque is rejected, while 250 in cash passes.
            If chkboxDeposit.Checked = False And CType(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text), Decimal) > CType(lblOldAmountdue.Text, Decimal) And (cboPayMode.Text = "Cheque" Or cboPayMode.Text = "E-Zwitch") Then
                ErrorProvider1.SetError(txtAmountPaid, "Enter exact amount or less due for cheques or ezwitch")
                Exit Sub
            End If
            If pnlCheque.Visible = True And txtChequeNumber.Text = "" Then
                ErrorProvider1.SetError(txtChequeNumber, "Please enter the cheque number")
                Exit Sub
            End If

            ' The amount is noted here; the receipt button is enabled only once the save has cleared it.
            Dim paidAmount As Decimal = CType(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text), Decimal)
            ' The entered amount sits on both sides, so this reduces to lblAmountDue being
            ' positive: due 50 always prompts, and due 0 never does.
            If CType(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text), Decimal) < (CType(lblAmountDue.Text, Decimal) + CType(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text), Decimal)) Then
                If MsgBox("Please check amount entered, continue?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Check Amount") = vbNo Then
                    Exit Sub
                Else
                    GoTo skip
                End If
            End If
skip:
            saveinfo()
            If paidAmount > 0 And txtAmountPaid.Text = "" Then
                btnReceipt.Enabled = True
            End If
            txtCurrencyAmount.Text = ""
            ' Once every invoice is settled, outside deposit mode, the form closes itself.
            If lvInvoices.Items.Count = 0 And chkboxDeposit.Checked = False Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Offsets the shipper's stored credit against the amount due and sets the pay mode,
    ''' depositpayment and the Add button for what remains.
    ''' </summary>
    Private Sub managecredit()
        Try
            ' This is converted to Decimal, so a fractional credit is still treated as a credit.
            ' lblPreviouscredit has to hold the credit from before deduction, because later
            ' steps zero lblCredits.
            If creditFlag = True And CType(lblPreviouscredit.Text, Decimal) <> 0 Then
                lblCredits.Text = lblPreviouscredit.Text
            Else
                lblPreviouscredit.Text = lblCredits.Text
            End If

            If creditFlag = True And CType(lblPreviouscredit.Text, Decimal) > 0 And CType(lblCredits.Text, Decimal) = 0 Then
                lblCredits.Text = lblPreviouscredit.Text
            Else
                lblPreviouscredit.Text = lblCredits.Text
            End If

            ' Credit no larger than the due is used up in full. For example, due 500 and credit
            ' 200 give due 300, credit 0 and depositpayment 200.
            If CType(lblAmountDue.Text, Decimal) >= CType(lblCredits.Text, Decimal) And CType(lblCredits.Text, Decimal) <> 0 Then
                lblAmountDue.Text = CType(lblAmountDue.Text, Decimal) - CType(lblCredits.Text, Decimal)
                lblCredits.Text = 0
                depositpayment = lblPreviouscredit.Text
                cboPayMode.Text = "Cash"
            End If

            ' Credit above the due pays it all and keeps the rest. For example, due 150 and credit
            ' 400 leave credit 250 and amount paid 150.
            If CType(lblCredits.Text, Decimal) > CType(lblAmountDue.Text, Decimal) Then
                'change
                lblCredits.Text = CType(lblCredits.Text, Decimal) - CType(lblAmountDue.Text, Decimal)
                txtAmountPaid.Text = lblAmountDue.Text
                lblAmountDue.Text = 0
                cboPayMode.Text = "Deposit"
                lblPayMode.Visible = True
            Else
                cboPayMode.Text = "Cash"
                lblPayMode.Visible = False
            End If
            ' This visibility is decided before the invoice discount is taken off below.
            If CType(lblAmountDue.Text, Double) = 0 Then
                pnlAmtToPay.Visible = False
            Else
                pnlAmtToPay.Visible = True
            End If

            ' A used-up credit, as with due 200 and credit 200, turns the button into accepting a
            ' deposit payment, which btnAdd_Click then lets through with no typed amount.
            If CType(lblPreviouscredit.Text, Decimal) > 0 And CType(lblCredits.Text, Decimal) = 0 Then
                btnAdd.Enabled = True
                btnAdd.Text = "Accept Deposit Payment"
                lblPayMode.Visible = True
            End If

            ' The discount comes off after the credit offset. For example, due 300 and discount 20
            ' show 280.
            If CType(lblInvoiceDiscount.Text, Decimal) > 0 Then
                lblAmountDue.Text = CType(lblAmountDue.Text, Decimal) - CType(lblInvoiceDiscount.Text, Decimal)
            Else
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub saveinfo()

        myerrors()
        ' A visible cheque panel requires a cheque number before any save path runs.
        If pnlCheque.Visible = True And txtChequeNumber.Text = "" Then
            myerrors()
            Exit Sub
        End If
        Try
            ' Exit Sub below is reached only if nothing throws. An exception in this branch is
            ' reported, and the method then exits.
            If chkboxDeposit.Checked = True Then
                'save,recipt on manager under deposit
                If txtMasterBillofLading.Text.Length = 0 Then
                    MsgBox("Please enter House Bill of Lading Number", MsgBoxStyle.Information, "House BL")
                    Exit Sub
                End If
                Dim acustomercreditpayment As New shippercreditpayment(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
                Dim ashippingagent As New LansaVex.shippingagent(shipperID, "", "", "", "", "", "", "", "")
                Dim ahouse As New OceanMaster(0, Nothing, "", 0, txtMasterBillofLading.Text, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 7)
                ' The stored amount is the net of change. A blank txtChange throws here and is
                ' reported in the Deposit message box.
                acustomercreditpayment.amountpaid = CType(txtAmountPaid.Text, Decimal) - CType(txtChange.Text, Decimal)
                acustomercreditpayment.userdetail = auser
                acustomercreditpayment.datepaid = dtpDatePaid.Value.Date
                acustomercreditpayment.master = ahouse
                If cboPayMode.Text = "" Then
                    acustomercreditpayment.paymentmode = "Cash"
                Else
                    acustomercreditpayment.paymentmode = cboPayMode.Text
                End If
                Dim acheque As New chequenumber(0, txtChequeNumber.Text, txtBank.Text, Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)
                acustomercreditpayment.cheque = acheque
                ' The cheque bank id is refreshed only for cheques; otherwise the field keeps
                ' whatever value it already held.
                If cboPayMode.Text = "Cheque" Then
                    _intoBankIdCheque = CType(cboBankInto.SelectedItem, bank).bankid

                End If
                acustomercreditpayment.myshippingagent = ashippingagent
                ' The cash bank id is read only for the Bank option; petty cash and cash in hand
                ' store just a label.
                If rbBank.Checked = True Then
                    acustomercreditpayment.cashSave = "Bank"
                    _intoBankIDCash = CType(cboBank.SelectedItem, bank).bankid
                ElseIf rbPettyCash.Checked = True Then
                    acustomercreditpayment.cashSave = "PettyCash"
                Else
                    acustomercreditpayment.cashSave = "Cash in hand"

                End If

                ' On success the inputs are cleared and pnlMain is disabled, so a second entry
                ' needs a fresh start.
                If acustomercreditpayment.addshippercreditpayment(_intoBankIdCheque, _intoBankIDCash) = True Then
                    cleaner()
                    pnlMain.Enabled = False
                End If
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Deposit")
            Exit Sub
        End Try
        Try
            ' The invoice path runs when either an invoice id or a nonzero due is present;
            ' otherwise the payment becomes a credit.
            If CType(lblInvoiceID.Text, Decimal) <> 0 Or CType(CType(lblAmountDue.Text, Decimal), Double) <> 0 Then
                Dim ainvoice As New shipperinvoice(CType(lblInvoiceID.Text, Integer), 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0)
                Dim apayment As New shipperpaymentmade(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, 0, "", "")
                apayment.amountpaid = CType(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text), Decimal) - CType(txtChange.Text, Decimal)
                apayment.invoice = ainvoice
                apayment.userdetail = auser

                ' A positive depositpayment means managecredit already took credit off, so the
                ' reduced due is recorded instead of the original due.
                If depositpayment > 0 Then
                    apayment.amountdue = CType(lblAmountDue.Text, Decimal)
                Else
                    apayment.amountdue = CType(lblOldAmountdue.Text, Decimal)
                End If

                apayment.datepaid = dtpDatePaid.Value.Date
                apayment.depositpayment = depositpayment
                If cboPayMode.Text = "" Then
                    apayment.paymentmode = "Cash"
                Else
                    apayment.paymentmode = cboPayMode.Text
                End If
                Dim acheque As New chequenumber(0, txtChequeNumber.Text, txtBank.Text, Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)
                apayment.cheque = acheque
                If cboPayMode.Text = "Cheque" Then
                    _intoBankIdCheque = CType(cboBankInto.SelectedItem, bank).bankid
                End If
                If rbBank.Checked = True Then
                    apayment.cashSave = "Bank"
                    _intoBankIDCash = CType(cboBank.SelectedItem, bank).bankid
                ElseIf rbPettyCash.Checked = True Then

                    apayment.cashSave = "PettyCash"
                Else
                    apayment.cashSave = "Cash in hand"
                End If

                apayment.Notes = txtPayNotes.Text
                If apayment.addshipperpayment(_intoBankIdCheque, _intoBankIDCash) = True Then
                    ' After the payment is saved, the remaining credit in lblCredits is written
                    ' back against masterID whenever a previous credit existed.
                    If CType(lblCredits.Text, Decimal) >= 0 And CType(lblPreviouscredit.Text, Decimal) > 0 Then
                        Dim ashippingagentcreditpaymentobj As New shippercreditpayment(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
                        ashippingagentcreditpaymentobj.editshippingagentcredit(CType(lblCredits.Text, Decimal), masterID)
                    End If
                    ' depositpayment is reset so the next invoice does not inherit this credit
                    ' offset, and the lists are reloaded before the labels are cleared.
                    depositpayment = Nothing
                    loadinvoices()
                    fillListview()
                    cleaner()
                    pnlMain.Enabled = False
                End If
            Else

                ' Only this branch turns the net payment into a credit. The cheque bank id is
                ' read here for cheque payments.
                If MsgBox("No invoice raised. Do you want to accept this " & vbNewLine & " payment and generate a credit for this shippingagent?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Check Amount") = vbNo Then Exit Sub

                Dim ashippingagentcreditpayment As New shippercreditpayment(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
                Dim ashippingagent As New LansaVex.shippingagent(shipperID, "", "", "", "", "", "", "", "")
                ashippingagentcreditpayment.amountpaid = CType(txtAmountPaid.Text, Decimal) - CType(txtChange.Text, Decimal)
                ashippingagentcreditpayment.userdetail = auser
                ashippingagentcreditpayment.datepaid = dtpDatePaid.Value.Date
                If cboPayMode.Text = "" Then
                    ashippingagentcreditpayment.paymentmode = "Cash"
                Else
                    ashippingagentcreditpayment.paymentmode = cboPayMode.Text
                End If
                If rbBank.Checked = True Then
                    ashippingagentcreditpayment.cashSave = "Bank"
                    _intoBankIDCash = CType(cboBank.SelectedItem, bank).bankid
                ElseIf rbPettyCash.Checked = True Then
                    ashippingagentcreditpayment.cashSave = "PettyCash"
                Else
                    ashippingagentcreditpayment.cashSave = "Cash in hand"

                End If
                Dim acheque As New chequenumber(0, txtChequeNumber.Text, txtBank.Text, Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)
                ashippingagentcreditpayment.cheque = acheque
                ashippingagentcreditpayment.myshippingagent = ashippingagent
                If cboPayMode.Text = "Cheque" Then
                    _intoBankIdCheque = CType(cboBankInto.SelectedItem, bank).bankid
                End If
                ' Unlike the other two paths, a successful credit save here leaves pnlMain
                ' enabled.
                If ashippingagentcreditpayment.addshippercreditpayment(_intoBankIdCheque, _intoBankIDCash) = True Then
                    cleaner()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub addChangeAsCredit()


    End Sub
    ''' <summary>
    ''' Resets every entry control and numeric label to an empty or zero state that the later
    ''' Decimal conversions accept. lblAmountPaid becomes blank, and btnAdd_Click turns that back
    ''' into 0.
    ''' </summary>
    Private Sub cleaner()
        txtAmountPaid.Text = ""
        txtChequeNumber.Text = ""
        txtBank.Text = ""
        chkboxDeposit.Checked = False
        lblAmountDue.Text = 0
        lblAmountPaid.Text = ""
        txtChange.Text = 0
        lblInvoiceID.Text = "0"
        lblInvoiceNo.Text = "0"
        pnlChange.Visible = False
        pnlCheque.Visible = False
        lblCredits.Text = 0
        lblPreviouscredit.Text = 0
        lblInvoiceDiscount.Text = 0
        lblTotalInvDue.Text = 0
        lblTotalDiscount.Text = 0
    End Sub
    ''' <summary>
    ''' Cheques show the cheque and into-bank panels; every other mode shows the cash-destination
    ''' choice instead.
    ''' </summary>
    Private Sub cboPayMode_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboPayMode.SelectionChangeCommitted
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
        ' Switching the mode clears the amount and change, so the cheque and E-Zwitch limit in
        ' btnAdd_Click is checked against a freshly typed amount.
        txtAmountPaid.Text = ""
        txtChange.Text = 0
        pnlChange.Visible = False
    End Sub
    Private Sub btnReceipt_Click(sender As System.Object, e As System.EventArgs) Handles btnReceipt.Click
        Try
            Me.Close()
            ' The receipt opens as a maximized MDI child of MainForm1 for the id in lblID. A
            ' non-numeric lblID fails the conversion and is swallowed by the empty catch.
            Dim receipt As New UIReceipt(CType(lblID.Text, Integer))
            receipt.MdiParent = MainForm1
            receipt.WindowState = FormWindowState.Maximized
            receipt.Show()
        Catch ex As Exception

        End Try

    End Sub

End Class
