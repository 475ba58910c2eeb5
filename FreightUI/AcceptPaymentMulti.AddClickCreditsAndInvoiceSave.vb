' Receives client payments on a form that switches between a deposit layout and an invoice payment
' layout, and posts the payments to the ledger. btnAdd_Click checks the payment account and the
' date, then takes one of two paths. On the selected-invoices path, SaveSelectedInvoices posts one
' receipt, then one row for each checked invoice, then the withholding tax entry, all linked by
' the transaction number the receipt returns. On the other path it checks the client and amounts,
' then calls saveinfo. Form-level fields such as clid, CurrencyId, bankID, the debit/credit
' account fields, depositpayment and creditFlag are shared by these methods. managecredit keeps
' its running credit state in label texts.
Imports LansaVex
Partial Public Class AcceptPaymentMulti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every toggle clears the account checkbox and reloads both the deposit accounts and the
    ''' receivables before the layout changes, whichever way the box was switched.
    ''' </summary>
    Private Sub ChkboxDeposit_CheckedChanged(sender As Object, e As EventArgs) Handles chkboxDeposit.CheckedChanged
        chkbxAccount.Checked = False
        loadCustomerDepositAccount()
        loadAccountReceivables()
        If chkboxDeposit.Checked = True Then
            txtPayNotes.Visible = False
            lblPaymentNotes.Visible = False
            pnlInvAmount.Visible = False
        Else
            pnlInvAmount.Visible = True
            txtPayNotes.Visible = True
            lblPaymentNotes.Visible = True
        End If
        ' Exceptions in the layout changes are swallowed, so a failure part way leaves the form
        ' half switched and shows no message.
        Try

            pnlMain.Enabled = True
            If chkboxDeposit.Checked = True Then
                grpInvoiceList.Visible = False
                Me.Text = "Client Deposit"
                Me.cboClient.Visible = False
                lblCboClientName.Visible = False
                pnlAmountpaid.Visible = False
                lblClientNo.Visible = False
                Me.txtAmountPaid.Enabled = False
                lvInvoices.Items.Clear()
                Me.txtAmountPaid.Text = ""
                ErrorProvider1.SetError(txtAmountPaid, "")
                pnlAmountDue.Visible = False
                pnlHouseBL.Visible = True
                lblPayMode.Visible = False
                ' Resetting both credit labels to zero means a later managecredit run starts with
                ' no carried credit in deposit mode.
                lblCredits.Text = 0
                lblPreviouscredit.Text = 0
            Else
                cboClient.Visible = True
                lblCboClientName.Visible = True
                grpInvoiceList.Visible = True
                pnlClientname.Visible = False
                pnlHouseBL.Visible = False
            End If
            If chkboxDeposit.Checked = True Then
                pnlPrevoiuscredits.Visible = False
                pnlAmountDue.Visible = False
            Else
                ' The client combo is refilled only when leaving deposit mode, and it uses the
                ' payment-specific loader rather than the full list from loadallclients.
                loadclients()
            End If
            If chkboxDeposit.Checked = True Then
                lblAmountToReceive.Text = ""
                pnlAmountDue.Visible = False
                pnlAmtToPay.Visible = False
            Else

            End If
            If cboClient.Text = "" And chkboxDeposit.Checked = True Then
                lblCredits.Text = 0
                txtAmountPaid.Text = ""
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Each call builds a new loadsticombos and refills cboClient from the general client list.
    ''' </summary>
    Public Sub loadallclients()
        Dim loadcbo As New loadsticombos
        loadcbo.loadclients(cboClient)
    End Sub
    Public Sub loadclients()
        Dim loadcbo As New loadsticombos
        loadcbo.loadclients4Payment(cboClient)
    End Sub
    ''' <summary>
    ''' Only sets or clears the error marker beside the amount box and never stops a save on its
    ''' own.
    ''' </summary>
    Private Sub myerrors()
        If txtAmountPaid.Text = "" Then
            ErrorProvider1.SetError(txtAmountPaid, "Please enter amount paid")
        Else
            ErrorProvider1.SetError(txtAmountPaid, "")
        End If
    End Sub

    ''' <summary>
    ''' Builds a client that carries only the id, with the other constructor arguments blank or
    ''' zero, and returns the absolute credit on the deposit account for the current currency, so a
    ''' stored credit of -250 comes back as 250.
    ''' </summary>
    Private Function ClCredits(vCliD As Integer) As Decimal
        Dim acedit As New client(vCliD, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
        Return Math.Abs(acedit.selectclientcredits(CurrencyId, DrAccountName_Dep))
    End Function
    ''' <summary>
    ''' Same as the overload above, but the credits are looked up up to the given date instead of by
    ''' currency.
    ''' </summary>
    Private Function ClCredits(vCliD As Integer, crDate As Date) As Decimal
        Dim acedit As New client(vCliD, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
        Return Math.Abs(acedit.selectclientcredits(crDate, DrAccountName_Dep))
    End Function
    ''' <summary>
    ''' Passes client id 0 and looks the credits up by the house id instead.
    ''' </summary>
    Private Function ClHouseCredits(vHseiD As Integer) As Decimal
        Dim hsecredit As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
        Return Math.Abs(hsecredit.selectclientHousecredits(vHseiD))
    End Function
    ''' <summary>
    ''' Unlike the credit helpers, the balance is returned signed, with no Math.Abs.
    ''' </summary>
    Private Function ClBalance(vCliD As Integer) As Decimal
        Dim acedit As New client(vCliD, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
        Return acedit.selectClientACBalance(CurrencyId)
    End Function
    ''' <summary>
    ''' Reads the form-level clid rather than a parameter and writes the balance straight into
    ''' lblCurBal.
    ''' </summary>
    Private Sub LoadBalance()
        Dim acedit As New client(clid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
        lblCurBal.Text = acedit.selectClientACBalance(CurrencyId)
    End Sub
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim flg As Boolean
        ' A blank payment account is allowed only when a deposit payment amount is pending, and a
        ' future date is rejected before the user is asked to confirm the date.
        If cboCashTransfer.Text = "" And depositpayment = 0 Then
            MessageBox.Show("Select Payment Account", "Transfer Account", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        ElseIf dtpDatePaid.Value.Date > Now.Date Then
            MsgBox("Please check date")
            Exit Sub
        Else
            flg = False
            If MsgBox("Is the date correct? ", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Check Date") = MsgBoxResult.No Then
                Exit Sub
            End If
            ' Even with a pending deposit, a blank account stops here without any message unless
            ' managecredit has set the button caption to the deposit text.
            If cboCashTransfer.Text = "" And btnAdd.Text <> "Apply Deposit Payment" Then
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            ' Checked invoices are saved only if at least one is ticked, but the client list is
            ' refreshed either way.
            If chkbxSelectInvoices.Checked Then
                If lvInvoiceList.CheckedItems.Count > 0 Then
                    SaveSelectedInvoices()
                End If
                fillMultiClient()
            Else
                ' Requiring a ticked client applies only outside deposit mode and only while the
                ' invoice list is empty.
                If chkboxDeposit.Checked = False And lvInvoiceList.Items.Count = 0 Then
                    If lvClients.CheckedItems.Count = 0 Then
                        MsgBox("Please select client", MsgBoxStyle.Information, "Client")
                        Exit Sub
                    End If
                End If
                myerrors()
                Try
                    Cursor.Current = Cursors.WaitCursor

                    ' Blank labels are set to 0 so that the CDec comparisons below do not throw on
                    ' empty text.
                    If lblAmountToReceive.Text = "" Then
                        lblAmountToReceive.Text = 0
                    End If
                    If lblAmountPaid.Text = "" Then
                        lblAmountPaid.Text = 0
                    End If
                    ' A blank amount box counts as 0 in this test and in the two that follow.
                    If CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) > 0 Then
                        btnReceipt.Enabled = True
                    End If
                    ' For example, paying 1200 against 1000 due outside deposit mode stops here. A
                    ' non-numeric amount due throws, and the catch below reports it.
                    If CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) > CDec(lblAmountdue.Text) And chkboxDeposit.Checked = False Then
                        MsgBox("Cannot accept amount more than amount due", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Over Payment")
                        Exit Sub
                    End If
                    ' Paying 800 against 1000 to receive asks for confirmation first. Paying the
                    ' same or more goes straight to saveinfo.
                    If CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) < CDec(lblAmountToReceive.Text) Then
                        If MsgBox("Please check amount entered, continue?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Check Amount") = MsgBoxResult.No Then
                            Exit Sub
                        Else
                            saveinfo()
                        End If
                    Else
                        saveinfo()
                    End If
                    Cursor.Current = Cursors.Default
                Catch ex As Exception
                    Cursor.Current = Cursors.Default
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Payment")
                End Try
            End If

        End If
    End Sub
    ''' <summary>
    ''' Reconciles the previous credit, the current credits and the amount to receive, all held as
    ''' label text. For example, with credits 300 and 1000 to receive, the amount drops to 700,
    ''' credits become 0, depositpayment is 300 and the button becomes the deposit button. With
    ''' credits 1500 and 1000 to receive, credits become 500, the amount becomes 0, depositpayment
    ''' is 1000 and the amount panel is hidden.
    ''' </summary>
    Private Sub managecredit()

        Try
            ' When creditFlag is set, the previous credit is restored into credits. Otherwise the
            ' previous credit is overwritten with the current credits.
            If creditFlag = True And CDec(lblPreviouscredit.Text) <> 0 Then
                lblCredits.Text = lblPreviouscredit.Text
            Else
                lblPreviouscredit.Text = lblCredits.Text
            End If
            If creditFlag = True And CDec(lblPreviouscredit.Text) > 0 And CDec(lblCredits.Text) = 0 Then
                lblCredits.Text = lblPreviouscredit.Text
            Else
                lblPreviouscredit.Text = lblCredits.Text
            End If

            If CDec(lblAmountToReceive.Text) >= CDec(lblCredits.Text) And CDec(lblCredits.Text) <> 0 Then
                ' With invoice selection on, the amount to receive is left unchanged, but the
                ' credits are still zeroed and counted as used.
                If chkbxSelectInvoices.Checked = False Then lblAmountToReceive.Text = CDec(lblAmountToReceive.Text) - CDec(lblCredits.Text)
                lblCredits.Text = 0
                depositpayment = CDec(lblPreviouscredit.Text) - CDec(lblCredits.Text)
            End If
            If CDec(lblCredits.Text) > CDec(lblAmountToReceive.Text) Then
                lblCredits.Text = CDec(lblCredits.Text) - CDec(lblAmountToReceive.Text)
                lblAmountToReceive.Text = 0
                lblPayMode.Visible = True
            Else
                lblPayMode.Visible = False
            End If

            ' depositpayment is the part of the previous credit that has been consumed, which is
            ' the previous credit minus what remains.
            If CDec(lblPreviouscredit.Text) > CDec(lblCredits.Text) Then
                depositpayment = CDec(lblPreviouscredit.Text) - CDec(lblCredits.Text)
            End If
            If CDbl(lblAmountToReceive.Text) = 0 Then
                pnlAmtToPay.Visible = False
            Else
                pnlAmtToPay.Visible = True
            End If

            ' Any previous credit outside invoice selection turns the button into the deposit
            ' action and hides the payment mode controls.
            If CDec(lblPreviouscredit.Text) > 0 And CDec(lblCredits.Text) >= 0 And chkbxSelectInvoices.Checked = False Then
                btnAdd.Enabled = True
                btnAdd.Text = "Apply Deposit Payment"
                lblPayMode.Visible = False
                pnlPaymode.Visible = False
            Else
                pnlPaymode.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub manageACCredit()

    End Sub

    ''' <summary>
    ''' Posts a payment on account for the current client against an invoice object that carries
    ''' only that client. A blank amount is posted as 0.
    ''' </summary>
    Private Sub saveAccountPayment()
        Dim trc As New clientinvoice(0, 0, Nothing, New client(clid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
        Dim tr As New clientpaymentmade(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, 0, "", "", 0, "", Nothing, "", Nothing, Nothing, "")
        tr.amountpaid = IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)
        tr.invoice = trc
        tr.userdetail = auser
        tr.datepaid = dtpDatePaid.Value.Date
        tr.cheque = New chequenumber(0, txtChequeNo.Text, "", Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)
        tr.Notes = txtPayNotes.Text
        tr.amountdue = TotalDue
        ' Only a successful posting clears the pending deposit, refreshes the clients, clears the
        ' inputs and locks the main panel.
        If tr.PaymentOnAccount(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName, TransNumber) = True Then
            depositpayment = 0
            fillMultiClient()
            cleaner()
            pnlMain.Enabled = False
        End If
        ' The payment list opens maximised inside the main form whether or not the posting
        ' succeeded.
        UIPaymentList.MdiParent = MainForm1
        UIPaymentList.WindowState = FormWindowState.Maximized
        UIPaymentList.Show()
    End Sub
    Private Sub SaveSelectedInvoices()
        Dim drCreditAcId As Integer
        Try
            Dim tr As New clientpaymentmade(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, 0, "", "", 0, "", Nothing, "", Nothing, Nothing, "")
            tr.Client = New client(clid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            tr.userdetail = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            tr.cheque = New chequenumber(0, txtChequeNo.Text, "", Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)
            tr.Notes = txtPayNotes.Text
            ' A blank amount throws here, so nothing is posted and the catch below reports it.
            tr.amountpaid = CDec(txtAmountPaid.Text)
            tr.datepaid = dtpDatePaid.Value.Date
            ' Posts one receipt across the debit and credit accounts and returns the number that
            ' links every invoice row to it. A blank debit forex rate is sent as 0, while the bill
            ' currency rate is passed as typed.
            drCreditAcId = tr.addclientMultiDrCrAccounts(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName,
                                                         CrAccountID, CrAccountItemID, CraccType, CrAccountName, CurrencyId, DrCurId,
                                                         If(txtDrForexRate.Text = "", 0, txtDrForexRate.Text),
                                                         txtBillCurRate.Text)
            ' The same payment object is reused for each invoice, and its fields are overwritten
            ' every pass. The amount paid becomes that invoice's own total paid, not the amount
            ' entered.
            For Each Invoice As clientinvoice In lvInvoiceList.CheckedObjects
                Dim crInvoice As clientinvoice = Invoice
                tr.Client = New client(clid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
                tr.Notes = txtPayNotes.Text
                tr.amountdue = Invoice.TotalAmountDue
                tr.amountpaid = Invoice.totalamountpaid
                tr.invoice = New clientinvoice(Invoice.clientinvoiceid, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
                tr.userdetail = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                ' Withholding tax is attached to each invoice row only when the tax checkbox is
                ' ticked.
                If chkbxUseAmtDueAsWHT.Checked = True Then
                    tr.WithHoldingTax = Invoice.wht
                Else
                    tr.WithHoldingTax = 0
                End If
                ' The currency is rebuilt every pass from the typed forex rate, so a blank rate
                ' box can throw here.
                tr.Currency = New freightcurrency(CurrencyId, "", txtDrForexRate.Text, "", Nothing, Nothing, "", "")
                tr.TransNo = drCreditAcId
                tr.addMultiInvoicepayment()
                crInvoice = Nothing
            Next
            ' The tax entry is posted after all the invoice rows, under the same transaction
            ' number, whether or not the tax checkbox is ticked.
            SaveSelectedInvoicesWHT(drCreditAcId)
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Payment")
        End Try
    End Sub
    ''' <summary>
    ''' Posts the amount from the tax box from the withholding tax debit account to the same credit
    ''' account used for the receipt, linked by the given transaction number.
    ''' </summary>
    Private Sub SaveSelectedInvoicesWHT(trnsNo As Integer)
        Dim uaa As Integer
        Dim tr As New clientpaymentmade(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, 0, "", "", 0, "", Nothing, "", Nothing, Nothing, "")
        tr.Client = New client(clid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
        tr.userdetail = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
        tr.cheque = New chequenumber(0, txtChequeNo.Text, "", Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)
        tr.Notes = txtPayNotes.Text
        ' A blank tax amount throws. The caller's catch reports it after the receipt and invoice
        ' rows are already saved.
        tr.amountpaid = CDec(txtWHTAmount.Text)
        tr.datepaid = dtpDatePaid.Value.Date
        ' The debit forex rate is sent as 0 when blank, as in the receipt posting.
        tr.addclientWithHoldingTaxMulti(DrAccountID_WHT, DrAccountItemID_WHT, DraccType_WHT, DrAccountName_WHT,
                                CrAccountID, CrAccountItemID, CraccType, CrAccountName,
                                CurrencyId, DrCurId, If(txtDrForexRate.Text = "", 0, txtDrForexRate.Text), trnsNo)
    End Sub
End Class
