' Handles the payment side of the AcceptPayment form: applying client credit to the amount due,
' saving deposits, invoice payments and on-account payments, resetting the form, and filling the
' invoice list. The on-screen labels act as shared state. managecredit rewrites lblCredits,
' lblPreviouscredit and lblAmountDue and sets depositpayment, and saveinfo then reads those same
' labels to decide the amount due and whether to update the client's remaining credit. Each
' successful save calls cleaner, which zeroes the labels and totals. Each loadinvoices overload
' fills lvInvoiceList from a differently filtered query.
Imports LansaVex

Partial Public Class AcceptPayment
    Inherits Form

    Private Sub managecredit()
        Try

            Dim discount As New clientdiscount
            discount = discount.selecttotalinvoicediscounts(invid)


            ' When credit was already flagged and a previous credit exists, that saved figure is
            ' restored into lblCredits. Otherwise the current credits become the new "previous"
            ' baseline that later steps compare against.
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
            ' Credit that fits inside the amount due is used up completely. For example, with due
            ' 120 and credits 50, due becomes 70, credits 0 and depositpayment 50.
            If (CDec(lblAmountDue.Text) >= CDec(lblCredits.Text)) And CDec(lblCredits.Text) <> 0 Then
                lblAmountDue.Text = CDec(lblAmountDue.Text) - CDec(lblCredits.Text)
                lblCredits.Text = 0
                depositpayment = CDec(lblPreviouscredit.Text) - CDec(lblCredits.Text)
            End If

            If (CDec(lblCredits.Text) > CDec(lblAmountDue.Text)) Then

                lblCredits.Text = CDec(lblCredits.Text) - CDec(lblAmountDue.Text)
                lblAmountDue.Text = 0

                lblPayMode.Visible = True
            Else
                lblPayMode.Visible = False
            End If

            If CDec(lblPreviouscredit.Text) > CDec(lblCredits.Text) Then
                depositpayment = CDec(lblPreviouscredit.Text) - CDec(lblCredits.Text)
            End If

            ' The label text is compared with 0 through VB's implicit conversion, so a due of "0"
            ' hides the amount-to-pay panel.
            If lblAmountDue.Text = 0 Then
                pnlAmtToPay.Visible = False
            Else
                pnlAmtToPay.Visible = True
            End If

            If CDec(lblPreviouscredit.Text) > 0 And CDec(lblCredits.Text) >= 0 Then
                btnAdd.Enabled = True
                btnAdd.Text = "Apply Deposit Payment"

                lblPayMode.Visible = False
                pnlPaymode.Visible = False
            Else
                pnlPaymode.Visible = True
            End If

            If CDec(lblInvoiceDiscount.Text) > 0 Then
                lblAmountDue.Text = CDec(lblAmountDue.Text) - CDec(lblInvoiceDiscount.Text) + discount.discountamount
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub manageACCredit()

    End Sub

    Private Sub saveAccountPayment()

        ' The payment is posted against a blank invoice with id 0, carrying only the client id
        ' clid, so it lands on the client's account rather than on a specific invoice.
        Dim myinvoice As New clientinvoice(0, 0, Nothing, New client(clid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0))
        Dim mypaymentmade As New clientpaymentmade

        ' A blank amount field is saved as 0 instead of failing the decimal conversion.
        mypaymentmade.amountpaid = CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text))

        mypaymentmade.invoice = myinvoice
        mypaymentmade.userdetail = auser
        mypaymentmade.datepaid = dtpDatePaid.Value.Date
        mypaymentmade.cheque = New chequenumber
        mypaymentmade.cheque.Number = txtChequeNo.Text
        mypaymentmade.Notes = txtPayNotes.Text

        mypaymentmade.amountdue = TotalDue
        Dim myvar = mypaymentmade.PaymentOnAccount(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName, TransNumber)

        ' depositpayment and the form are reset only when PaymentOnAccount reports success. The
        ' payment list below opens either way.
        If myvar = True Then
            depositpayment = 0
            fillMultiClient()
            cleaner()
            pnlMain.Enabled = False
        End If

        UIPaymentList.MdiParent = MainForm1
        UIPaymentList.WindowState = FormWindowState.Maximized
        UIPaymentList.Show()
    End Sub


    Private Sub saveinfo()
        ' myerrors runs before either save path starts.
        myerrors()

        Try
            If chkboxDeposit.Checked = True Then
                ' A deposit needs a House Bill of Lading number. Without one, nothing is saved.
                If txtHouseBL.Text.Length = 0 Then
                    MsgBox("Please enter House Bill of Lading Number", MsgBoxStyle.Information, "House BL")
                    Exit Sub
                End If
                Dim mypayment As New clientcreditpayment
                Dim mclient As New client(clid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)

                ' The stored amount is the tendered amount minus change, so txtChange must hold a
                ' number or the conversion throws into the Catch below.
                mypayment.amountpaid = CDec(txtAmountPaid.Text) - CDec(txtChange.Text)
                mypayment.userdetail = auser

                mypayment.datepaid = dtpDatePaid.Value.Date
                mypayment.house = hse
                mypayment.myclient = mclient
                mypayment.cheque = New chequenumber
                mypayment.cheque.Number = txtChequeNo.Text

                Dim myvar1 = mypayment.addclientcreditpayment(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName,
                                                              CrAccountID, CrAccountItemID, CraccType, CrAccountName, CurrencyId)
                If myvar1 = True Then
                    With log
                        .Createdby = ModMain.myUserName
                        .Activity = ModMain.myUserName & " CUSTOMER DEPOSIT BL ID:" & HseBillOfLading
                        .ActivityCategory = "ACCCLCREDIT"
                        .CreatorId = ModMain.myuserid
                        .HostDescription = GetIp()
                        .Log()
                    End With
                    cleaner()
                    pnlMain.Enabled = False
                End If

                ' The deposit list opens whether or not the deposit saved. Exit Sub keeps the
                ' invoice payment path from also running for the same amount.
                UIDepositList.MdiParent = MainForm1
                UIDepositList.WindowState = FormWindowState.Maximized
                UIDepositList.Show()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Deposit")
            Exit Sub
        End Try

        ' An exception anywhere in the deposit branch above is reported and ends the save, so a
        ' failed deposit never reaches this invoice payment.
        Try

            ' The payment is applied to an invoice if an invoice is selected or an amount is still
            ' due. Otherwise the user is offered a client credit instead.
            If InvoiceId <> 0 Or CDec(lblAmountDue.Text) <> 0 Then


                Dim myinvoice As New clientinvoice With {.clientinvoiceid = InvoiceId}

                Dim mypayment As New clientpaymentmade


                mypayment.amountpaid = CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) - CDec(txtChange.Text)
                mypayment.invoice = myinvoice
                mypayment.userdetail = auser
                ' When credit was applied (depositpayment > 0), lblAmountDue already holds the
                ' reduced figure from managecredit. Without applied credit, the original due in
                ' lblOldAmountdue is used.
                If depositpayment > 0 Then
                    mypayment.amountdue = CDec(lblAmountDue.Text)
                Else
                    mypayment.amountdue = CDec(lblOldAmountdue.Text)
                End If
                mypayment.datepaid = dtpDatePaid.Value.Date
                mypayment.depositpayment = depositpayment
                mypayment.cheque = New chequenumber
                mypayment.cheque.Number = txtChequeNo.Text


                mypayment.Notes = txtPayNotes.Text

                ' A blank forex rate is passed as 0. txtBillCurRate must parse, or CDec throws and
                ' the Payment message box reports it.
                Dim myvar = mypayment.addclientpayment(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName,
                                                       CrAccountID, CrAccountItemID, CraccType, CrAccountName, CurrencyId, DrAccountID_Dep,
                                                       DrAccountItemID_Dep, DraccType_Dep, DrAccountName_Dep, DrCurId,
                                                       IIf(txtDrForexRate.Text = "", 0, txtDrForexRate.Text),
                                                       CDec(txtBillCurRate.Text))

                If myvar = True Then
                    ' Leftover credit is written back for HouseID only after the payment succeeds.
                    ' This has to happen before cleaner runs, because cleaner zeroes lblCredits
                    ' and lblPreviouscredit.
                    If CDec(lblCredits.Text) >= 0 And CDec(lblPreviouscredit.Text) > 0 Then
                        Dim mycredit As New clientcreditpayment
                        mycredit.editclientcredit(CDec(lblCredits.Text), HouseID, CurrencyId)

                    End If

                    depositpayment = 0
                    LoadBalance()
                    fillMultiClient()
                    cleaner()
                    pnlMain.Enabled = False
                    With log
                        .Createdby = ModMain.myUserName
                        ' HseBillOfLading is not reset by cleaner, so the log can still name the
                        ' bill after the form is cleared.
                        .Activity = ModMain.myUserName & " SALE RECEIPT BL ID:" & HseBillOfLading
                        .ActivityCategory = "ACCSALERECEIPT"
                        .CreatorId = ModMain.myuserid
                        .HostDescription = GetIp()
                        .Log()
                    End With
                End If

                UIPaymentList.MdiParent = MainForm1
                UIPaymentList.WindowState = FormWindowState.Maximized
                UIPaymentList.Show()
            Else
                ' Choosing No leaves the form untouched and saves nothing.
                Dim response = MsgBox("No invoice raised. Do you want to accept this " & vbCrLf & " payment and generate a credit for this client?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Check Amount")
                If response = MsgBoxResult.No Then Exit Sub
                ' loadCustomerDepositAccount runs before the _Dep debit account fields are passed
                ' to addclientcreditpayment below.
                loadCustomerDepositAccount()

                Dim mypayment As New clientcreditpayment
                ' Unlike the deposit branch, this credit sets no house and no cheque number, and
                ' it writes no audit entry to log when the save fails.
                Dim mclient As New client(clid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)

                mypayment.amountpaid = CDec(txtAmountPaid.Text) - CDec(txtChange.Text)
                mypayment.userdetail = auser

                mypayment.datepaid = dtpDatePaid.Value.Date
                mypayment.myclient = mclient

                Dim myvar1 = mypayment.addclientcreditpayment(bankID, DrAccountID_Dep, DrAccountItemID_Dep, DraccType_Dep,
                                                              DrAccountName_Dep, CrAccountID, CrAccountItemID, CraccType, CraccountItemName, CurrencyId)
                If myvar1 = True Then
                    With log
                        .Createdby = ModMain.myUserName
                        .Activity = ModMain.myUserName & " CUSTOMER DEPOSIT BL ID:" & HseBillOfLading
                        .ActivityCategory = "ACCCLCREDIT"
                        .CreatorId = ModMain.myuserid
                        .HostDescription = GetIp()
                        .Log()
                    End With
                    cleaner()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Payment")
        End Try

    End Sub


    Private Sub addChangeAsCredit()
    End Sub

    Private Sub cleaner()

        ' List clearing sits in its own Try so that a failure there still lets the rest of the
        ' reset run.
        Try
            lvInvoiceList.Items.Clear()
            lvInvoiceList.ClearObjects()

            lvInvoiceList.ClearObjects()
        Catch ex As Exception

        End Try

        txtAmountPaid.Text = ""
        chkboxDeposit.Checked = False
        lblAmountDue.Text = 0
        lblAmountPaid.Text = ""
        txtChange.Text = 0
        InvoiceId = "0"
        lblInvoiceNo.Text = "0"
        pnlChange.Visible = False
        pnlCheque.Visible = False
        lblCredits.Text = 0
        lblPreviouscredit.Text = 0
        lblInvoiceDiscount.Text = 0

        lblTotalInvDue.Text = 0

        lblTotalDiscount.Text = 0

        txtChequeNo.Text = ""
        chkbxAccount.Checked = False
        chkbxWithholdingInvoices.Checked = False

        lblPaymentNotes.Text = "Payment Notes:"
        btnAdd.Text = "&Save Payment"
        chkbxSelectInvoices.Checked = False
        chkbxSelectInvoices.Visible = False

        lblCurBal.Text = 0
        lblDeposits.Text = 0
        lblTotalDue.Text = 0
        lblTotalDiscount.Text = 0
        ' The running totals are zeroed along with their labels, so the next load starts from
        ' nothing rather than adding to the previous client's figures.
        TotalDue = 0
        TotalDeposits = 0
        TotalCredits = 0
        totalDiscount = 0
        TotalBalance = 0
        TotalHouseCredits = 0

        ' clid is set to 0, so any save made before a client is chosen again would use client id
        ' 0.
        clid = 0


    End Sub

    Private Sub btnReceipt_Click(sender As Object, e As EventArgs) Handles btnReceipt.Click

        Try
            ' The form is closed before the receipt opens. The receipt is built from the payment
            ' id shown in lblID.
            Me.Close()

            Dim receipt As New UIReceipt(lblID.Text)
            receipt.MdiParent = MainForm1
            receipt.WindowState = FormWindowState.Maximized
            receipt.Show()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Appends the client's open invoices in the given currency without clearing lvInvoiceList
    ''' first. Only TotalDue is reset.
    ''' </summary>
    Private Sub loadinvoices(vClID As Integer, CurId As Integer)
        Try
            Dim myinvoice As New clientinvoice(0, 0, Nothing, New client(vClID), Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, New freightcurrency(CurId))
            Dim mydiscis As New clientdiscount
            Dim total As Decimal = 0
            TotalDue = 0
            Dim myarray As ArrayList = myinvoice.selectopenclientinvoice()

            lvInvoiceList.AddObjects(myarray)


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unlike the two-argument overload, this one clears the list and every running total first,
    ''' then limits the invoices to one house.
    ''' </summary>
    Private Sub loadinvoices(vClID As Integer, vHseID As Integer, CurId As Integer)
        Try


            lvInvoiceList.Items.Clear()
            lvInvoiceList.ClearObjects()


            TotalBalance = 0
            TotalDeposits = 0

            TotalCredits = 0
            'Load invoices
            Cursor.Current = Cursors.WaitCursor

            lblAmountDue.Text = 0
            pnlAmountDue.Visible = False
            lblClientNo.Visible = True
            lblPayMode.Visible = False
            pnlAmtToPay.Visible = True

            txtAmountPaid.Text = ""
            depositpayment = 0
            discounttotal = 0


            Dim myinvoice As New clientinvoice(vHseID, 0, Nothing, New client(vClID), Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, New freightcurrency(CurId))
            Dim mydiscis As New clientdiscount
            Dim total As Decimal = 0
            TotalDue = 0

            ' TotalCredits was just zeroed, so after this line it equals the client's credits
            ' alone.
            TotalCredits = TotalCredits + ClCredits(vClID)

            Dim myarray As ArrayList = myinvoice.selectopenclientinvoiceByHouseID()
            lvInvoiceList.AddObjects(myarray)

            TotalBalance = TotalBalance + ClBalance(vClID)
            ' Totals are formatted with the invariant culture, so 1234.5 shows as "1,234.50"
            ' regardless of regional settings.
            lblDeposits.Text = TotalCredits.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
            lblCurBal.Text = TotalBalance.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
            ' calc_totals runs after the list is filled so it works on the newly loaded invoices.
            calc_totals()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadinvoicesByDate(vClID As Integer, dat As Date)

        Try
            ' The currency comes from the form's CurrencyId field rather than a parameter. Like
            ' the two-argument overload, this appends to lvInvoiceList without clearing it.
            Dim myinvoice As New clientinvoice(0, 0, Nothing, New client(vClID), Nothing, "", dat, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, New freightcurrency(CurrencyId))
            Dim mydiscis As New clientdiscount
            Dim total As Decimal = 0
            TotalDue = 0

            Dim myarray As ArrayList = myinvoice.selectopenclientinvoiceByDate()
            lvInvoiceList.AddObjects(myarray)

        Catch ex As Exception

        End Try
    End Sub


End Class
