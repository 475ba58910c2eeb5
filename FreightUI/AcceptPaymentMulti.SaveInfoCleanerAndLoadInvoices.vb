' Records customer payments and credits from a payment form, and resets or reloads the form around
' them. saveinfo and saveMultiInfo build payment or credit objects from the form's controls and
' from account fields the form already holds (bank, debit and credit accounts, currency). They
' post these through addclientpayment or addclientcreditpayment, write an activity log entry on
' success, call cleaner, and open a list form. The loadinvoices overloads and loadinvoicesByDate
' fill lvInvoiceList with open invoices for a client. cleaner clears clid and resets the shared
' totals, so a client must be chosen again before the next save.
Imports LansaVex

Partial Public Class AcceptPaymentMulti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With the deposit box ticked, posts a client credit tied to the current house and stops
    ''' there. Otherwise it posts a payment against InvoiceId when there is an invoice or a non-zero
    ''' amount to receive. If there is neither, and the user confirms, it posts the whole amount as
    ''' client credit through the deposit accounts.
    ''' </summary>
    Private Sub saveinfo()

        myerrors()

        Try

            ' The deposit branch needs the house bill number text and a resolved clid, and returns
            ' without posting if either is missing.
            If chkboxDeposit.Checked = True Then

                If txtHouseBL.Text.Length = 0 Then

                    MsgBox("Please enter House Bill of Lading Number", MsgBoxStyle.Information, "House BL")
                    Exit Sub
                End If

                ' For a numeric id, 0 compares equal to Nothing, so a clid of 0 is treated as no
                ' client found.
                If clid = Nothing Then

                    MsgBox("Please re-enter the BL")

                    Exit Sub

                End If

                ' The constructor gets placeholder arguments and the fields are filled from the
                ' controls afterwards. Text in txtAmountPaid that will not convert raises an
                ' exception, which the Catch below reports.
                Dim ccred As New clientcreditpayment(Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
                Dim myclient As New client(clid, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing)
                ccred.amountpaid = txtAmountPaid.Text
                ccred.userdetail = auser
                ccred.datepaid = dtpDatePaid.Value.Date
                ccred.house = hse
                ccred.myclient = myclient
                ccred.cheque = New chequenumber(Nothing, txtChequeNo.Text, "", Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, "", Nothing)

                ' This deposit posting uses the main debit account fields. The no-invoice credit
                ' further down uses the _Dep debit fields instead.
                If ccred.addclientcreditpayment(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName, CrAccountID, CrAccountItemID, CraccType, CrAccountName, CurrencyId) Then

                    log.Createdby = myUserName
                    log.Activity = myUserName & " " & "CUSTOMER DEPOSIT BL ID:" & HseBillOfLading
                    log.ActivityCategory = "ACCCLCREDIT"
                    log.CreatorId = myuserid
                    log.HostDescription = GetIp()
                    log.Log()

                    ' The form is reset and the panel disabled only when the posting returns True.
                    cleaner()
                    pnlMain.Enabled = False
                End If

                ' The deposit list opens whether or not the posting succeeded. Exit Sub keeps the
                ' invoice path below from also running.
                UIDepositList.MdiParent = MainForm1
                UIDepositList.WindowState = FormWindowState.Maximized
                UIDepositList.Show()
                Exit Sub

            End If


        Catch ex As Exception
            ' Leaving here stops the second Try from attempting an invoice payment after a deposit
            ' failure.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try


        Try
            ' Or does not short-circuit, so lblAmountToReceive must parse as a number even when
            ' InvoiceId is set; a blank label throws into the Catch. With no invoice and a label
            ' of "0", control goes to the credit prompt.
            If (InvoiceId <> Nothing Or Convert.ToDouble(CDec(lblAmountToReceive.Text)) <> 0) Then
                Dim ci As New clientinvoice(InvoiceId, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 0, False, Nothing)
                Dim cpa As New clientpaymentmade(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "", Nothing, Nothing, "")
                ' A blank amount is posted as 0. IIf evaluates both arguments before choosing one.
                cpa.amountpaid = IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)
                cpa.invoice = ci
                cpa.userdetail = auser
                ' When depositpayment is positive, the due figure comes from lblAmountToReceive;
                ' otherwise it comes from lblAmountdue.
                If depositpayment > 0 Then
                    cpa.amountdue = lblAmountToReceive.Text
                Else
                    cpa.amountdue = lblAmountdue.Text
                End If

                cpa.datepaid = dtpDatePaid.Value.Date
                cpa.depositpayment = depositpayment
                cpa.cheque = New chequenumber(Nothing, txtChequeNo.Text, "", Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, "", Nothing)
                cpa.Notes = txtPayNotes.Text
                ' A blank debit forex rate is passed as 0. The bill currency rate text is passed
                ' as it stands.
                If cpa.addclientpayment(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName, CrAccountID, CrAccountItemID, CraccType, CrAccountName, CurrencyId,
                                        DrAccountID_Dep, DrAccountItemID_Dep, DraccType_Dep, DrAccountName_Dep, DrCurId, If(txtDrForexRate.Text = "", 0, txtDrForexRate.Text), txtBillCurRate.Text) Then
                    ' Clearing depositpayment keeps it from being applied to the next payment.
                    ' LoadBalance and fillMultiClient run before cleaner resets the controls.
                    depositpayment = Nothing

                    LoadBalance()
                    fillMultiClient()
                    cleaner()
                    pnlMain.Enabled = False
                    log.Createdby = myUserName
                    log.Activity = myUserName & " " & "SALE RECEIPT BL ID:" & HseBillOfLading
                    log.ActivityCategory = "ACCSALERECEIPT"
                    log.CreatorId = myuserid
                    log.HostDescription = GetIp()
                    log.Log()

                End If

                ' The payment list opens even when addclientpayment returned False.
                UIPaymentList.MdiParent = MainForm1
                UIPaymentList.WindowState = FormWindowState.Maximized
                UIPaymentList.Show()
            Else
                ' Answering No leaves without posting anything or changing the form.
                If MsgBox("No invoice raised. Do you want to accept this " & vbNewLine & " payment and generate a credit for this client?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Check Amount") = MsgBoxResult.No Then
                    Exit Sub
                End If
                ' Runs before the credit is built. The posting below takes its debit side from the
                ' _Dep account fields and its credit name from CraccountItemName.
                loadCustomerDepositAccount()

                ' Unlike the deposit branch, no house or cheque is attached to this credit.
                Dim ccred As New clientcreditpayment(Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
                Dim myclient As New client(clid, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing)
                ccred.amountpaid = txtAmountPaid.Text
                ccred.userdetail = auser
                ccred.datepaid = dtpDatePaid.Value.Date
                ccred.myclient = myclient

                If ccred.addclientcreditpayment(bankID, DrAccountID_Dep, DrAccountItemID_Dep, DraccType_Dep, DrAccountName_Dep, CrAccountID, CrAccountItemID, CraccType, CraccountItemName, CurrencyId) Then

                    log.Createdby = myUserName
                    log.Activity = myUserName & " " & "CUSTOMER DEPOSIT BL ID:" & HseBillOfLading
                    log.ActivityCategory = "ACCCLCREDIT"
                    log.CreatorId = myuserid
                    log.HostDescription = GetIp()
                    log.Log()

                    cleaner()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same invoice-payment and no-invoice credit paths as saveinfo, but has no
    ''' deposit-checkbox branch. After a successful payment it also rewrites the stored client
    ''' credit for the house.
    ''' </summary>
    Private Sub saveMultiInfo()
        myerrors()
        Try
            If (InvoiceId <> Nothing Or Convert.ToDouble(CDec(lblAmountToReceive.Text)) <> 0) Then
                Dim ci As New clientinvoice(InvoiceId, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 0, False, Nothing)
                Dim cpa As New clientpaymentmade(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "", Nothing, Nothing, "")
                cpa.amountpaid = IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)
                cpa.invoice = ci
                cpa.userdetail = auser

                If depositpayment > 0 Then
                    cpa.amountdue = lblAmountToReceive.Text
                Else
                    cpa.amountdue = lblAmountdue.Text
                End If

                cpa.datepaid = dtpDatePaid.Value.Date
                cpa.depositpayment = depositpayment
                cpa.cheque = New chequenumber(Nothing, txtChequeNo.Text, "", Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, "", Nothing)
                cpa.Notes = txtPayNotes.Text

                If cpa.addclientpayment(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName, CrAccountID, CrAccountItemID, CraccType, CrAccountName, CurrencyId,
                                        DrAccountID_Dep, DrAccountItemID_Dep, DraccType_Dep, DrAccountName_Dep, DrCurId, If(txtDrForexRate.Text = "", 0, txtDrForexRate.Text), txtBillCurRate.Text) Then

                    ' Both labels are parsed, because And does not short-circuit. Example:
                    ' lblCredits "0" and lblPreviouscredit "150" rewrites the credit to 0 for
                    ' HouseID and CurrencyId. A previous credit of "0" skips the rewrite.
                    If CDec(lblCredits.Text) >= 0 And CDec(lblPreviouscredit.Text) > 0 Then
                        Dim newcredit As New clientcreditpayment(Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
                        newcredit.editclientcredit(lblCredits.Text, HouseID, CurrencyId)
                    End If


                    ' Reset before the refresh so the next payment starts with no deposit amount.
                    depositpayment = Nothing

                    LoadBalance()
                    fillMultiClient()
                    cleaner()
                    pnlMain.Enabled = False
                    log.Createdby = myUserName
                    log.Activity = myUserName & " " & "SALE RECEIPT BL ID:" & HseBillOfLading
                    log.ActivityCategory = "ACCSALERECEIPT"
                    log.CreatorId = myuserid
                    log.HostDescription = GetIp()
                    log.Log()

                End If

                ' Shown regardless of the posting result, as in saveinfo.
                UIPaymentList.MdiParent = MainForm1
                UIPaymentList.WindowState = FormWindowState.Maximized
                UIPaymentList.Show()
            Else
                If MsgBox("No invoice raised. Do you want to accept this " & vbNewLine & " payment and generate a credit for this client?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Check Amount") = MsgBoxResult.No Then
                    Exit Sub
                End If
                ' Sets up the deposit account fields that the credit posting below passes as its
                ' debit side.
                loadCustomerDepositAccount()

                Dim ccred As New clientcreditpayment(Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
                Dim myclient As New client(clid, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing)
                ccred.amountpaid = txtAmountPaid.Text
                ccred.userdetail = auser
                ccred.datepaid = dtpDatePaid.Value.Date
                ccred.myclient = myclient

                If ccred.addclientcreditpayment(bankID, DrAccountID_Dep, DrAccountItemID_Dep, DraccType_Dep, DrAccountName_Dep, CrAccountID, CrAccountItemID, CraccType, CraccountItemName, CurrencyId) Then

                    log.Createdby = myUserName
                    log.Activity = myUserName & " " & "CUSTOMER DEPOSIT BL ID:" & HseBillOfLading
                    log.ActivityCategory = "ACCCLCREDIT"
                    log.CreatorId = myuserid
                    log.HostDescription = GetIp()
                    log.Log()

                    cleaner()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
    Private Sub addChangeAsCredit()

    End Sub
    ''' <summary>
    ''' Returns the form to its empty state after a save. It clears the invoice list, zeroes the
    ''' amount labels and running totals, unticks the option boxes, hides the cheque panel, restores
    ''' the save button caption and drops the current client.
    ''' </summary>
    Private Sub cleaner()

        ' Errors from clearing the list view are swallowed so the field resets below still run.
        Try
            lvInvoiceList.Items.Clear()
            lvInvoiceList.ClearObjects()
            lvInvoiceList.ClearObjects()
        Catch ex As Exception

        End Try

        txtAmountPaid.Text = "0"
        chkboxDeposit.Checked = False
        lblAmountToReceive.Text = 0
        lblAmountPaid.Text = "0"
        lblInvoiceAmount.Text = "0"
        ' InvoiceId is reset to "0" rather than to Nothing.
        InvoiceId = "0"
        lblInvoiceNo.Text = "0"
        pnlCheque.Visible = False
        lblCredits.Text = 0
        lblPreviouscredit.Text = 0
        lblInvoiceDiscount.Text = 0
        txtChequeNo.Text = ""
        chkbxAccount.Checked = False
        chkbxWithholdingInvoices.Checked = False
        lblPaymentNotes.Text = "Payment Notes:"
        btnAdd.Text = "&Save Payment"
        chkbxSelectInvoices.Checked = False
        lblCurBal.Text = 0
        lblDeposits.Text = 0
        TotalDue = Nothing
        TotalDeposits = 0
        TotalCredits = Nothing
        totalDiscount = Nothing
        TotalBalance = Nothing
        TotalHouseCredits = Nothing
        TotalAmountPaid = Nothing
        lblAmountdue.Text = 0
        ' With clid cleared, the deposit branch of saveinfo asks for the bill number again until a
        ' client is resolved.
        clid = Nothing

    End Sub

    ''' <summary>
    ''' Closes this form and opens a UIReceipt, built from lblID's text, as a maximised child of
    ''' MainForm1. Any exception is ignored.
    ''' </summary>
    Private Sub btnReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceipt.Click


        Try
            Me.Close()
            Dim receipt As New UIReceipt(lblID.Text)
            receipt.MdiParent = MainForm1
            receipt.WindowState = FormWindowState.Maximized
            receipt.Show()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Appends the open invoices for a client and currency to lvInvoiceList without clearing it
    ''' first. Callers that need a fresh list clear it themselves.
    ''' </summary>
    Private Sub loadinvoices(vClID As Integer, CurId As Integer)
        Try
            Dim clib As New clientinvoice(Nothing, Nothing, Nothing, New client(vClID, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing), Nothing, "", Nothing, "", "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New freightcurrency(CurId, "", Nothing, "", Nothing, Nothing, "", ""), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 0, False, Nothing)
            Dim ds As New clientdiscount(Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            Dim dat As Decimal
            dat = Nothing
            TotalDue = Nothing

            ' The client and currency set in the constructor above select which invoices are
            ' returned.
            Dim arlist As ArrayList = clib.selectopenclientinvoice

            lvInvoiceList.AddObjects(arlist)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Starts from an empty list and zeroed totals and amount fields, then switches to the
    ''' amount-to-pay layout. It loads the open invoices for one house, client and currency, and
    ''' shows the client's credits and balance.
    ''' </summary>
    Private Sub loadinvoices(vClID As Integer, vHseID As Integer, CurId As Integer)
        Try
            lvInvoiceList.Items.Clear()
            lvInvoiceList.ClearObjects()
            TotalBalance = Nothing
            TotalDeposits = 0
            TotalCredits = Nothing
            Cursor.Current = Cursors.WaitCursor

            lblAmountToReceive.Text = 0

            pnlAmountDue.Visible = False
            lblClientNo.Visible = True
            lblPayMode.Visible = False
            pnlAmtToPay.Visible = True

            txtAmountPaid.Text = ""
            depositpayment = Nothing
            discounttotal = Nothing

            ' Here the first constructor argument carries the house id, which
            ' selectopenclientinvoiceByHouseID uses together with the client and currency.
            Dim clib As New clientinvoice(vHseID, Nothing, Nothing, New client(vClID, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing), Nothing, "", Nothing, "", "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New freightcurrency(CurId, "", Nothing, "", Nothing, Nothing, "", ""), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 0, False, Nothing)
            Dim ds As New clientdiscount(Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            Dim dat As Decimal
            dat = Nothing
            TotalDue = Nothing


            ' TotalCredits was just set to Nothing, which is 0 for a number, so after this line it
            ' equals ClCredits(vClID).
            TotalCredits += ClCredits(vClID)

            Dim arlist As ArrayList = clib.selectopenclientinvoiceByHouseID

            lvInvoiceList.AddObjects(arlist)

            ' TotalBalance was also reset above, so it holds only ClBalance(vClID) and is shown
            ' with the same format as the credits.
            TotalBalance += ClBalance(vClID)
            ' Invariant culture keeps comma grouping and a dot decimal on any machine. "#,0.00"
            ' gives "1,234.50" for 1234.5 and "5.00" for 5.
            lblDeposits.Text = TotalCredits.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
            lblCurBal.Text = TotalBalance.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Appends the client's open invoices selected by the given date, without clearing the list.
    ''' The currency comes from the form's CurrencyId field rather than from a parameter.
    ''' </summary>
    Private Sub loadinvoicesByDate(vClID As Integer, dat As Date)
        Try
            ' The date is passed in the clientinvoice constructor, where
            ' selectopenclientinvoiceByDate reads it along with the client and currency.
            Dim clib As New clientinvoice(Nothing, Nothing, Nothing, New client(vClID, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing), Nothing, "", dat, "", "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New freightcurrency(CurrencyId, "", Nothing, "", Nothing, Nothing, "", ""), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 0, False, Nothing)
            Dim ds As New clientdiscount(Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            Dim dat2 As Decimal
            dat2 = Nothing
            TotalDue = Nothing

            Dim arlist As ArrayList = clib.selectopenclientinvoiceByDate

            lvInvoiceList.AddObjects(arlist)

        Catch ex As Exception

        End Try
    End Sub
End Class
