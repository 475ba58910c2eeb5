' Records client payments against invoices and client deposits on a payment form, drawing on
' credits held for each client and for each house. The constructor stores the client and house
' ids, and when it is opened from "Invoice" it switches the form into deposit mode. Ticking the
' deposit checkbox rebuilds the form's layout and reloads the account and client lists.
' btnAdd_Click checks the date first and then takes one of two paths. The account path spreads the
' entered amount over the checked invoices and posts each one. The other path validates the amount
' and hands off to saveinfo.
#Region "Imports"

Imports System.Data.OleDb
Imports LansaVex
Imports AlbeRex
Imports System.Data.SqlClient
Imports StiMinimalNet.data.DevExpress.Xpo.DB.Helpers
Imports Microsoft.Reporting.WinForms
Imports Spire.Pdf.Widget
Imports Spire.Pdf
Imports System.Drawing.Printing
Imports Spire.Pdf.Exporting.Text
Imports MySql.Data.MySqlClient

#End Region
Partial Public Class AcceptPayment
    Inherits Form

    ''' <summary>
    ''' Only the source "Invoice" changes the layout here. Other sources keep the designer layout
    ''' and just store the ids.
    ''' </summary>
    Public Sub New(pclientid As Integer, _clientname As String, hseID As Integer, src As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' clid and HouseID are fields read later by LoadBalance and loadclienthousecredits, so
        ' they must be set before either runs.
        init = src

        clid = pclientid
        HouseID = hseID

        If src = "Invoice" Then
            ' Setting Checked raises CheckedChanged when the value changes, so the deposit layout
            ' runs before the lines below.
            chkboxDeposit.Checked = True
            hse = New norrarix(hseID)
            txtClientName.Text = _clientname
            pnlClientname.Visible = True
            pnlHouseNotFound.Visible = False

            ' The checkbox handler disables txtAmountPaid in deposit mode, so it is enabled again
            ' here. This line must stay after the line that checks the box.
            txtAmountPaid.Enabled = True
            txtAmountPaid.Focus()
            HseFound = True
        End If


    End Sub
    ''' <summary>
    ''' The list is filtered by CurrencyId, so CurrencyId must already be set when the checkbox is
    ''' toggled.
    ''' </summary>
    Private Sub loadAccountReceivables()
        cb.loadAccountsReceivable(Me.cboCreditAccount, Me.CurrencyId)
    End Sub
    ''' <summary>
    ''' Unchecks chkbxAccount, so switching into or out of deposit mode always leaves account mode
    ''' off. Both receivable and deposit accounts are reloaded on every toggle.
    ''' </summary>
    Private Sub ChkboxDeposit_CheckedChanged(sender As Object, e As EventArgs) Handles chkboxDeposit.CheckedChanged
        chkbxAccount.Checked = False
        loadCustomerDepositAccount()

        loadAccountReceivables()
        If chkboxDeposit.Checked Then
            txtPayNotes.Visible = False
            lblPaymentNotes.Visible = False
            pnlInvAmount.Visible = False
        Else
            pnlInvAmount.Visible = True
            txtPayNotes.Visible = True
            lblPaymentNotes.Visible = True
        End If


        ' Any exception is swallowed, so a failure part way through leaves the form partly
        ' reconfigured with no message.
        Try
            pnlMain.Enabled = True
            If chkboxDeposit.Checked Then
                grpInvoiceList.Visible = False
                Text = "Client Deposit"
                cboClient.Visible = False
                lblCboClientName.Visible = False
                pnlAmountpaid.Visible = False
                lblClientNo.Visible = False
                txtAmountPaid.Enabled = False
                lvInvoices.Items.Clear()
                pnlChange.Visible = False
                txtChange.Text = 0
                txtAmountPaid.Text = ""
                ErrorProvider1.SetError(txtAmountPaid, "")

                pnlAmountDue.Visible = False

                pnlHouseBL.Visible = True
                lblPayMode.Visible = False

                ' Credit labels are reset because deposit mode does not show the previous
                ' invoice's credit.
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

                ' Outside deposit mode the combo is filled with loadclients4Payment rather than
                ' the full client list used by loadallclients.
                loadclients()

            End If
            If chkboxDeposit.Checked = True Then
                lblAmountDue.Text = ""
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
    Public Sub loadallclients()

        Dim cb As New loadsticombos


        cb.loadclients(cboClient)


    End Sub
    Public Sub loadclients()

        Dim cb As New loadsticombos


        cb.loadclients4Payment(cboClient)

    End Sub
    ''' <summary>
    ''' Only flags an empty amount. It does not stop the save, and btnAdd_Click calls it just before
    ''' saving.
    ''' </summary>
    Private Sub myerrors()
        If txtAmountPaid.Text = "" Then
            ErrorProvider1.SetError(txtAmountPaid, "Please enter amount paid")
        Else
            ErrorProvider1.SetError(txtAmountPaid, "")
        End If

    End Sub
    ''' <summary>
    ''' Math.Abs makes a stored credit of -250 come back as 250. The figure is looked up by currency
    ''' against the deposit account name DrAccountName_Dep.
    ''' </summary>
    Private Function ClCredits(ByVal vCliD As Integer) As Decimal
        Dim ClCr As New client(vCliD)

        ClCredits = Math.Abs(ClCr.selectclientcredits(CurrencyId, DrAccountName_Dep))
    End Function
    ''' <summary>
    ''' Same as the overload above, but the credits are selected up to crDate instead of by
    ''' currency.
    ''' </summary>
    Private Function ClCredits(ByVal vCliD As Integer, ByVal crDate As Date) As Decimal
        Dim ClCr As New client(vCliD)

        ClCredits = Math.Abs(ClCr.selectclientcredits(crDate, DrAccountName_Dep))
    End Function
    ''' <summary>
    ''' Uses client(0), so the result depends on the house id alone.
    ''' </summary>
    Private Function ClHouseCredits(ByVal vHseiD As Integer) As Decimal
        Dim ClCr As New client(0)

        ClHouseCredits = Math.Abs(ClCr.selectclientHousecredits(vHseiD)) 'return credits for specific house
    End Function
    ''' <summary>
    ''' Unlike ClCredits, the balance keeps its sign.
    ''' </summary>
    Private Function ClBalance(ByVal vCliD As Integer) As Decimal
        Dim ClCr As New client(vCliD)

        ClBalance = ClCr.selectClientACBalance(CurrencyId)
    End Function
    Private Sub LoadBalance()
        Dim v As New client(clid)


        lblCurBal.Text = v.selectClientACBalance(CurrencyId)

    End Sub
    ''' <summary>
    ''' Reads the first entry of the house credits for the current client and house.
    ''' </summary>
    Private Sub loadclienthousecredits()
        Try
            Dim vP As clientcreditpayment
            Dim vClient As New client(clid)
            Dim vHS As New norrarix(HouseID)

            vP = New clientcreditpayment(0, 0, Nothing, vClient, Nothing, "", Nothing, vHS)
            Dim v As ArrayList
            v = vP.selecthousecredits(CurrencyId)
            If v.Count = 0 Then
                lblCredits.Text = 0
                lblPreviouscredit.Text = 0

            Else
                lblCredits.Text = v.Item(0)
                ' TotalCredits is added to, not reset, so each call adds the first entry again.
                ' Callers that need a fresh total must clear it first.
                TotalCredits = TotalCredits + v.Item(0)
                lblPreviouscredit.Text = 0
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Future dates are rejected, and the user must confirm the date before anything is posted.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If dtpDatePaid.Value.Date > Now.Date Then
            MsgBox("Please check date")
            Exit Sub
        Else

            Dim datepass As Boolean = False
            If MsgBox("Is the date correct? ", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Check Date") = MsgBoxResult.No Then

                Exit Sub
            End If

            ' Exits without a message when no cash or transfer account is picked, except when the
            ' button reads "Apply Deposit Payment".
            If cboCashTransfer.Text = "" And btnAdd.Text <> "Apply Deposit Payment" Then Exit Sub
            Cursor.Current = Cursors.WaitCursor
            'ADD PAYMENT

            If chkbxAccount.Checked = True Then

                ' Account mode: the entered amount is spread over the checked invoices in
                ' lvInvoiceList.
                If cboCashTransfer.Text = "" Then
                    MessageBox.Show("Select Payment Account", "Transfer Account", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else

                    Dim AcctPayment As New LansaVex.payrollprocesssalary(0)

                    ' One process number is taken per click and shared by every invoice posted in
                    ' this loop.
                    TransNumber = AcctPayment.ProcesNumber

                    Dim ClientPaymentAmount As Decimal = 0
                    Dim TotClientPaymentAmount As Decimal = 0
                    Dim payinv As New clientinvoice(0)
                    Dim pAm As New clientpaymentmade(0, 0, 0, 0, dtpDatePaid.Value.Date, New User(myuserid), "", Nothing, Nothing, 0, "", txtPayNotes.Text)
                    Dim counter As Integer = 0
                    'Amount passed
                    ClientPaymentAmount = IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)
                    ' TotClientPaymentAmount starts at TotalDue and only drops in the branches
                    ' where the capped credit equals the amount due. The loop needs it at zero to
                    ' finish.
                    TotClientPaymentAmount = TotalDue
                    Dim vAmountDue As Decimal = 0

                    If (lvInvoiceList.CheckedItems.Count > 0) Then

                        Dim item As clientinvoice
                        ' counter is never reset, so after one full pass it equals the checked
                        ' count. On a second pass the first invoice then fails every counter check
                        ' and lands in an Else branch, which posts the deposit and exits. At most
                        ' one extra invoice is handled.
                        Do
                            For Each item In lvInvoiceList.CheckedObjects

                                With pAm
                                    .invoice = New clientinvoice(item.clientinvoiceid, item.invoiceamount, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, item.amoundue)
                                    Dim clientcreditpayment As New clientcreditpayment(0, 0, Nothing, New client(item.client.clientid), Nothing, "", Nothing, New norrarix(item.norrarix.norrarixid))
                                    Dim v As ArrayList

                                    invid = item.clientinvoiceid
                                    ' clid is overwritten with each invoice's client, so later
                                    ' deposit postings use the last invoice's client.
                                    clid = item.client.clientid

                                    oldAmtDue = item.amoundue
                                    ' depAmount is the client-level credit and v holds the
                                    ' house-level credits. Both are read fresh for every invoice.
                                    depAmount = clientcreditpayment.selectClientCredits(CurrencyId)
                                    v = clientcreditpayment.selecthousecredits(CurrencyId)
                                    ' With no house credit rows, the client credit is capped at
                                    ' the amount due. For example, credit 300 and due 200 give
                                    ' depAmount 200.
                                    If v.Count = 0 Then
                                        TotDepAmount = depAmount
                                        vAmountDue = 0
                                        If TotDepAmount > oldAmtDue Then
                                            depAmount = oldAmtDue
                                        ElseIf TotDepAmount <= oldAmtDue Then
                                            depAmount = depAmount
                                        End If


                                        ' Payment exceeds due. With credit 50, due 200 and payment
                                        ' 500, amountpaid is 150 and 300 carries to the next
                                        ' invoice. If the credit covers the invoice, amountpaid is
                                        ' 0.
                                        If ClientPaymentAmount - oldAmtDue > 0 And (counter <> lvInvoiceList.CheckedItems.Count) Then

                                            If TotDepAmount > oldAmtDue Then
                                                .amountpaid = 0

                                            ElseIf TotDepAmount <= oldAmtDue Then
                                                .amountpaid = oldAmtDue - depAmount
                                            End If
                                            ClientPaymentAmount = ClientPaymentAmount - oldAmtDue
                                        ElseIf ClientPaymentAmount > 0 And ClientPaymentAmount - oldAmtDue < 0 And (counter <> lvInvoiceList.CheckedItems.Count) Then
                                            If TotDepAmount > oldAmtDue Then
                                                .amountpaid = 0

                                            ElseIf TotDepAmount <= oldAmtDue Then
                                                .amountpaid = ClientPaymentAmount
                                            End If
                                            ClientPaymentAmount = 0
                                        ElseIf depAmount = oldAmtDue And (counter <> lvInvoiceList.CheckedItems.Count) Then
                                            .amountpaid = ClientPaymentAmount

                                            TotClientPaymentAmount = TotClientPaymentAmount - depAmount
                                        Else
                                            ' The remaining amount goes to the deposit accounts,
                                            ' the form is refreshed and locked, and the Sub exits.
                                            ' This skips AccountInvoiceUpdates for this invoice.
                                            .amountpaid = ClientPaymentAmount

                                            .DepositBalanceUpdates(bankID, DrAccountID_Dep, DrAccountItemID_Dep, DraccType_Dep, DrAccountName_Dep, txtChequeNo.Text, clid, CurrencyId, CrAccountID, CrAccountItemID, CraccType, CrAccountName)
                                            ClientPaymentAmount = 0
                                            depositpayment = 0
                                            Call fillMultiClient()
                                            cleaner()
                                            pnlMain.Enabled = False
                                            Exit Sub
                                        End If

                                        'DEPOSIT PER CLIENT AND HSE

                                    Else
                                        ' House credits exist, so the first house figure is posted
                                        ' as vAmountDue. TotDepAmount adds it to the client
                                        ' credit, but depAmount is still capped on the client
                                        ' credit alone.
                                        vAmountDue = v(0)
                                        TotDepAmount = depAmount + v(0)
                                        If depAmount > oldAmtDue Then
                                            depAmount = oldAmtDue
                                        ElseIf depAmount <= oldAmtDue Then
                                            depAmount = depAmount
                                        End If

                                        ' Uses >= rather than >, so a payment exactly equal to due
                                        ' takes this branch. With client credit 40, house credit
                                        ' 60, due 200 and payment 500, amountpaid is 100 and 300
                                        ' carries over.
                                        If ClientPaymentAmount - oldAmtDue >= 0 And (counter <> lvInvoiceList.CheckedItems.Count) Then

                                            If TotDepAmount > oldAmtDue Then
                                                .amountpaid = 0

                                            ElseIf TotDepAmount <= oldAmtDue Then
                                                .amountpaid = oldAmtDue - TotDepAmount
                                            End If

                                            ClientPaymentAmount = ClientPaymentAmount - oldAmtDue

                                        ElseIf depAmount = oldAmtDue And (counter <> lvInvoiceList.CheckedItems.Count) Then
                                            .amountpaid = ClientPaymentAmount

                                            TotClientPaymentAmount = TotClientPaymentAmount - TotDepAmount
                                        Else
                                            ' This branch has no partial-payment case. A payment
                                            ' below due ends here, posting the deposit and
                                            ' exiting.
                                            .amountpaid = ClientPaymentAmount

                                            .DepositBalanceUpdates(bankID, DrAccountID_Dep, DrAccountItemID_Dep, DraccType_Dep, DrAccountName_Dep, txtChequeNo.Text, clid, CurrencyId, CrAccountID, CrAccountItemID, CraccType, CrAccountName)
                                            ClientPaymentAmount = 0
                                            depositpayment = 0
                                            Call fillMultiClient()
                                            cleaner()
                                            pnlMain.Enabled = False
                                            Exit Sub
                                        End If

                                    End If

                                    ' Posts the invoice with the shared TransNumber, the house
                                    ' credit (0 when there are no house rows) and the capped
                                    ' client credit.
                                    .AccountInvoiceUpdates(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName, TransNumber, txtChequeNo.Text, vAmountDue, depAmount)
                                End With


                                counter = counter + 1
                                ' Stops as soon as both the payment and the due total are used up,
                                ' even in the middle of a pass.
                                If ClientPaymentAmount = 0 And TotClientPaymentAmount = 0 Then
                                    Exit Do
                                End If



                            Next

                        Loop Until ClientPaymentAmount <= 0 And TotClientPaymentAmount = 0


                    End If

                    ' Reached after the loop, or directly when no invoices are checked. In both
                    ' cases the form is refreshed and locked.
                    depositpayment = 0
                    Call fillMultiClient()

                    cleaner()
                    pnlMain.Enabled = False
                    Cursor.Current = Cursors.Default
                End If

            Else

                ' Outside account mode, when not in deposit mode and no invoices are listed, a
                ' client must be ticked in lvClients.
                If chkboxDeposit.Checked = False And lvInvoiceList.Items.Count = 0 Then
                    If lvClients.CheckedItems.Count = 0 Then
                        MsgBox("Please select client", MsgBoxStyle.Information, "Client")

                        Exit Sub
                    End If
                End If

                Try

                    ' Blank text counts as 0. Non-numeric text throws, and the catch below then
                    ' skips this check silently.
                    Dim vdec As Decimal = IIf(txtAmountPaid.TextLength = 0, 0, txtAmountPaid.Text)
                    Dim ldecimal As Decimal = IIf(lblOldAmountdue.Text = "", 0, lblOldAmountdue.Text)
                    Dim ldeccredit As Decimal = IIf(lblCredits.Text = "", 0, lblCredits.Text)

                    ' For example, with old due 200, credits 50 and 150 entered, the payment is
                    ' refused.
                    If vdec < ldecimal And ldeccredit > 0 And btnAdd.Text <> "Apply Deposit Payment" Then
                        MsgBox("Cannot accept amount less than available credit if client has credits", MsgBoxStyle.Information, "")
                        txtAmountPaid.Focus()
                        Exit Sub
                    End If
                Catch ex As Exception

                End Try


                myerrors()

                Try
                    Cursor.Current = Cursors.WaitCursor
                    ' Blank labels are set to 0 so the CDec calls below do not fail on empty text.
                    If lblAmountDue.Text = "" Then
                        lblAmountDue.Text = 0
                    End If
                    If lblAmountPaid.Text = "" Then
                        lblAmountPaid.Text = 0
                    End If
                    If CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) > 0 Then
                        btnReceipt.Enabled = True
                    End If

                    ' The amount appears on both sides, so this is true only when lblAmountDue is
                    ' negative. With due -10 and 100 entered, 100 > 90 and the payment is refused
                    ' whatever button is clicked.
                    If CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) > CDec(lblAmountDue.Text) + CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) Then
                        MsgBox("Cannot accept amount more than amount due", vbInformation + vbYesNo, "Over Payment")
                        Exit Sub
                    Else


                        ' True when due is positive, for example due 50 and 100 entered, which
                        ' asks for confirmation. When due is exactly 0, saveinfo runs without
                        ' asking.
                        If CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) < CDec(lblAmountDue.Text) + CDec(IIf(txtAmountPaid.Text.Trim = "", 0, txtAmountPaid.Text)) Then
                            If MsgBox("Please check amount entered, continue?", vbInformation + vbYesNo, "Check Amount") = vbNo Then
                                Exit Sub
                            End If

                            Call saveinfo()

                        Else
                            Call saveinfo()
                        End If
                    End If


                    Cursor.Current = Cursors.Default
                Catch ex As Exception
                    ' Errors from the conversions or from saveinfo are shown to the user and reset
                    ' the cursor.
                    Cursor.Current = Cursors.Default
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Payment")
                End Try
            End If

        End If

    End Sub


End Class
