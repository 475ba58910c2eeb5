' Records payments of line freight against pending freight records. On load the form fills the
' list with pending line freight and shows the total line liability. It also reads the local
' currency name and the default freight currency with its exchange rate. Clicking a row copies its
' currency, freight id, paid, due and principal amounts into fields and prefills the amount with
' the full due; picking a source account sets the credit account fields and shows the cash or
' cheque panels. btnRecord checks the amount and the account, then saveinfo posts the payment
' through addLineFreightPayment and reloads the list.
Imports LansaVex


Public Class UIFreightLinePayments
    ''' <summary>
    ''' Running sum of LinePrincipalFreightDue over the rows currently listed; each list fill resets
    ''' it to zero before adding, so totals never carry across searches.
    ''' </summary>
    Dim tot As Decimal = Decimal.Zero
    Dim AccountName As String = ""
    Dim accountItemName As String = ""
    ''' <summary>
    ''' Set from the chosen cash-transfer account and passed to addLineFreightPayment; btnRecord
    ''' only saves while CrAccountID is above zero, and loadCashTransferFrom resets it to 0.
    ''' </summary>
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    ''' <summary>
    ''' Bank chosen in cboCashBank for bank-type accounts; cash-type accounts set it back to 0, and
    ''' it goes to addLineFreightPayment as it stands.
    ''' </summary>
    Dim bankID As Short = 0
    ''' <summary>
    ''' Account type of the chosen credit account; the value "Freight Local Assets" switches on the
    ''' local-currency label and the converted amount panel.
    ''' </summary>
    Dim CraccType As String = ""
    Dim DraccType As String = ""
    Dim creditNoteAmt As Decimal = Decimal.Zero
    Dim taxTableID As Short = 0
    Dim tottax As Decimal = Decimal.Zero
    Dim noteID As Integer
    Dim crNoteChargeAmt As Decimal = Decimal.Zero
    Dim crNoteTax As Decimal = Decimal.Zero
    ''' <summary>
    ''' Currency symbol in force: loadCur sets the default freight currency, a row click replaces it
    ''' with the row's own symbol, and loadCashTransferFrom filters accounts by it.
    ''' </summary>
    Dim Curr As String
    ''' <summary>
    ''' Read from subitem 11 of the selected row; saveinfo builds the payment's Freight with this
    ''' id.
    ''' </summary>
    Private FreightID As Integer
    Private l As New loadsticombos
    ''' <summary>
    ''' Amount already paid on the selected row (subitem 9); it is added to the typed amount when
    ''' the remainder is worked out.
    ''' </summary>
    Private amtPaid As Decimal
    ''' <summary>
    ''' Due on the selected row (subitem 10); it prefills the amount box, caps what btnRecord
    ''' accepts and is sent as Amountdue.
    ''' </summary>
    Private principalDue As Decimal
    ''' <summary>
    ''' Taken from subitem 8, the second LineFreight column; txtAmountPaid_TextChanged measures the
    ''' remainder against this, not against principalDue.
    ''' </summary>
    Private principalAmt As Decimal
    Dim currID As Short
    Dim LocalCurrency As String
    ''' <summary>
    ''' Exchange rate of the default freight currency; the typed amount is multiplied by it for the
    ''' conversion shown with local-assets accounts.
    ''' </summary>
    Dim eRate As Decimal
    ''' <summary>
    ''' Currency the account list was last loaded for; lvFreight_Click compares it with Curr to
    ''' decide whether the list must be reloaded.
    ''' </summary>
    Dim accountsCurr As String

    ''' <summary>
    ''' Fills the list first, then the liability total and currencies; Curr holds the default
    ''' freight currency until a row is clicked.
    ''' </summary>
    Private Sub UIPayFreightPrincipals_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        loadfreightinvoices()
        TotalLineLiability()
        loadLocalCurrency()
        loadCur()
    End Sub
    Private Sub loadCur()
        Try
            ' The blank freightcurrency only serves to call DefaultFreightSetUpCurrency, whose
            ' result replaces it. Any failure is swallowed, leaving currID, Curr, eRate and the
            ' labels at their earlier values.
            Dim fr As New freightcurrency(0, "", Decimal.Zero, "", Nothing, Nothing, "", "")
            fr = fr.DefaultFreightSetUpCurrency

            currID = fr.freightcurrencyid
            Curr = fr.currencysymbol
            lblCurrency.Text = Curr
            lblCurr1.Text = Curr
            lblCurr2.Text = Curr
            eRate = fr.exchangerate
            lblRate.Text = eRate
        Catch ex As Exception

        End Try

       
    End Sub
    Private Sub loadLocalCurrency()
        ' A blank currency object is used only to call selectcurrency; just the name is kept, for
        ' lblLocalCurrency.
        Dim cr As New LansaVex.currency(0, "")
        cr = cr.selectcurrency

        LocalCurrency = cr.currencyname

    End Sub
    Private Sub TotalLineLiability()
        Try
            ' freightLineLiability returns an ArrayList whose first element is shown as the total
            ' liability; an error or an empty list leaves the label as it was.
            Dim fr As New freightpayment(0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Nothing, Nothing, "", Nothing, Nothing, Nothing, "")

            Dim ar As ArrayList = fr.freightLineLiability

            lblTotalLiability.Text = ar(0)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub loadCashTransferFrom()
        Dim l As New loadsticombos
        ' Records which currency the list was filtered by and clears the account id, so an account
        ' of another currency cannot be posted until one is picked again.
        accountsCurr = Curr
        CrAccountID = 0
        l.loadFreightAssets(cboCashTransfer, Curr)
    End Sub
    Private Sub loadfreightinvoices()
        Try
            ' The all-default Freight only gives access to selectPendingLineFreight. Columns go in
            ' a fixed order that lvFreight_Click reads back by index: text is the currency symbol,
            ' subitem 8 LineFreight, 9 total paid, 10 due, 11 freight id, 12 currency id.
            Dim fr As New Freight(0, Decimal.Zero, Nothing, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero, "", Decimal.Zero, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, "", Nothing, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, Decimal.Zero, Nothing, Nothing, Nothing, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero)
            tot = Decimal.Zero
            lblTotalDue.Text = 0
            Dim ar As ArrayList = fr.selectPendingLineFreight

            lvFreight.Items.Clear()

            For Each r As Freight In ar
                Dim lvi As New ListViewItem(r.myfreightcurrency.currencysymbol)

                With lvi.SubItems
                    .Add(r.House.oceanmaster.bookingnumber)
                    .Add(r.House.oceanmaster.billoflading)
                    .Add(r.House.oceanmaster.containernumber)
                    .Add(r.freight)
                    .Add(r.LineFreight)
                    .Add(r.ActualFreightCommission)
                    .Add(r.freightDocumentCommission)
                    .Add(r.LineFreight)
                    .Add(r.LinePrincipalTotalPaid)
                    .Add(r.LinePrincipalFreightDue)
                    .Add(r.freightid)
                    .Add(r.myfreightcurrency.freightcurrencyid)

                    ' Adds each row's due to tot and shows the running value, e.g. dues 400 and
                    ' 250 leave lblTotalDue at 650; an exception ends the loop silently, keeping
                    ' the rows and total added so far.
                    tot = tot + r.LinePrincipalFreightDue
                    lblTotalDue.Text = tot
                End With

                lvFreight.Items.Add(lvi)

            Next
        Catch ex As Exception

        End Try


    End Sub
    Private Sub selectFreightByPeriod()
        Try
            ' Same row layout and total as loadfreightinvoices, but rows come from the date range,
            ' using only the date part of both pickers.
            Dim fr As New Freight(0, Decimal.Zero, Nothing, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero, "", Decimal.Zero, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, "", Nothing, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, Decimal.Zero, Nothing, Nothing, Nothing, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero)
            tot = Decimal.Zero
            lblTotalDue.Text = 0
            Dim ar As ArrayList = fr.selectFreightByPeriod(dtpFrom.Value.Date, dtpTo.Value.Date)

            lvFreight.Items.Clear()

            For Each r As Freight In ar
                Dim lvi As New ListViewItem(r.myfreightcurrency.currencysymbol)

                With lvi.SubItems
                    .Add(r.House.oceanmaster.bookingnumber)
                    .Add(r.House.oceanmaster.billoflading)
                    .Add(r.House.oceanmaster.containernumber)
                    .Add(r.freight)
                    .Add(r.LineFreight)
                    .Add(r.ActualFreightCommission)
                    .Add(r.freightDocumentCommission)
                    .Add(r.LineFreight)
                    .Add(r.LinePrincipalTotalPaid)
                    .Add(r.LinePrincipalFreightDue)
                    .Add(r.freightid)
                    .Add(r.myfreightcurrency.freightcurrencyid)
                    tot = tot + r.LinePrincipalFreightDue
                    lblTotalDue.Text = tot


                End With

                lvFreight.Items.Add(lvi)

            Next
        Catch ex As Exception

        End Try

    End Sub
    Private Sub selectFreightByParameter()
        Try
            ' Same row layout and total, filtered by the search text; Button1_Click calls it only
            ' when that text is not empty.
            Dim fr As New Freight(0, Decimal.Zero, Nothing, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero, "", Decimal.Zero, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, "", Nothing, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, Decimal.Zero, Nothing, Nothing, Nothing, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero)
            tot = Decimal.Zero
            lblTotalDue.Text = 0
            Dim ar As ArrayList = fr.selectFreightByParameter(txtSearch.Text)

            lvFreight.Items.Clear()

            For Each r As Freight In ar
                Dim lvi As New ListViewItem(r.myfreightcurrency.currencysymbol)

                With lvi.SubItems
                    .Add(r.House.oceanmaster.bookingnumber)
                    .Add(r.House.oceanmaster.billoflading)
                    .Add(r.House.oceanmaster.containernumber)
                    .Add(r.freight)
                    .Add(r.LineFreight)
                    .Add(r.ActualFreightCommission)
                    .Add(r.freightDocumentCommission)
                    .Add(r.LineFreight)
                    .Add(r.LinePrincipalTotalPaid)
                    .Add(r.LinePrincipalFreightDue)
                    .Add(r.freightid)
                    .Add(r.myfreightcurrency.freightcurrencyid)
                    tot = tot + r.LinePrincipalFreightDue
                    lblTotalDue.Text = tot
                End With

                lvFreight.Items.Add(lvi)

            Next
        Catch ex As Exception

        End Try

    End Sub
   
    Private Sub lvFreight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvFreight.Click
        ' Needs a selected row. The Text values are turned into Integer, Decimal and Short by
        ' implicit conversion, so these indexes must match the column layout built by the list
        ' fills.
        Dim lvi As ListViewItem = lvFreight.SelectedItems.Item(0)
        Curr = lvi.Text
        FreightID = lvi.SubItems(11).Text
        principalDue = lvi.SubItems(10).Text
        amtPaid = lvi.SubItems(9).Text
        lblCurrency.Text = lvi.Text
        lblCurr1.Text = lvi.Text
        lblCurr2.Text = lvi.Text
        currID = CType(lvi.SubItems(12).Text, Short)
        principalAmt = lvi.SubItems(8).Text

        ' Prefilling with the full due raises txtAmountPaid_TextChanged, which updates the
        ' remaining amount and enables btnRecord.
        txtAmountPaid.Text = principalDue

        lvi = Nothing
        ' Enabling pnlMain opens the payment inputs; saveinfo disables it again after a successful
        ' payment.
        pnlMain.Enabled = True

        ' The account list is loaded while nothing is chosen or the row's currency differs from
        ' the list's, so the chosen account stays when the user moves to a row of the same currency.
        If cboCashTransfer.Text = "" Or accountsCurr <> Curr Then
            loadCashTransferFrom()
        End If

    End Sub

    ''' <summary>
    ''' Each selection first zeroes the ids, so a failed cast leaves no earlier account in place;
    ''' the exception is swallowed.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            CrAccountID = 0
            CrAccountItemID = 0

            CraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            accountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName

            ' An item with no name of its own falls back to its account's name, which is what the
            ' literal comparisons below and in saveinfo test.
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If

            Dim l As New loadsticombos

            ' Names are compared case-insensitively. Both bank-type names load the account's banks
            ' and show the sterling bank balance and cheque panels; both cash-type names show the
            ' sterling cash balance and clear bankID. Any other name leaves the panels and bankID
            ' as they were.
            If accountItemName.ToLower = "Sterling Bank Account".ToLower Or accountItemName.ToLower = "Freight Local Account".ToLower Then
                l.loadFreightBanks(cboCashBank, CrAccountID)

                ChequeSterlingBalance()
                pnlCheque.Visible = True
                pnlLocalBank.Visible = True

            ElseIf accountItemName.ToLower = "Freight Sterling Cash".ToLower Or accountItemName.ToLower = "Freight Local Cash".ToLower Then
                cashSterlingBalance()
                pnlCashInHand.Visible = True
                pnlCheque.Visible = False
                pnlLocalBank.Visible = False
                bankID = 0

            End If

            txtAmountPaid.Enabled = True

            ' A local-assets type shows the local currency name and hides both balance panels,
            ' even if the name branch above just showed one.
            If CraccType = "Freight Local Assets" Then
                lblCurrency.Text = Curr
                lblLocalCurrency.Text = LocalCurrency
                pnlCheque.Visible = False
                pnlCashInHand.Visible = False
            Else
                lblCurrency.Text = Curr
            End If
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Each balance helper creates a blank cashtransactions only to call its select method and
    ''' writes the returned cashbalance into a label.
    ''' </summary>
    Private Sub ChequeSterlingBalance()
        Dim sc As New cashtransactions(0, Decimal.Zero, Nothing)
        sc = sc.selectSterlingBankAccount
        lblChequeAmount.Text = sc.cashbalance
    End Sub
    Private Sub cashDollarBalance()
        Dim sc As New cashtransactions(0, Decimal.Zero, Nothing)
        sc = sc.selectDollarcashbalance
        lblCashInHand.Text = sc.cashbalance
    End Sub
    Private Sub cashSterlingBalance()
        Dim sc As New cashtransactions(0, Decimal.Zero, Nothing)
        sc = sc.selectSterlingcashbalance
        lblCashInHand.Text = sc.cashbalance
    End Sub

    Private Sub saveinfo()
        Try
            ' Bank-type payments stop here unless a bank is shown in cboCashBank; bankID itself is
            ' set only when the user commits a bank choice.
            If accountItemName.ToLower = "Sterling Bank Account".ToLower Or accountItemName.ToLower = "Freight Local Account".ToLower Then

                If cboCashBank.Text = "" Then
                    MsgBox("Select Bank")
                    Exit Sub
                End If
            End If
            ' Goes on when either a freight id or a due amount is present; otherwise saveinfo does
            ' nothing.
            If FreightID <> Decimal.Zero Or principalDue <> 0 Then


                Dim fp As New freightpayment(0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Nothing, Nothing, "", Nothing, Nothing, Nothing, "")
                ' Converting the amount text throws on non-numeric input, which the Catch reports
                ' in a message box.
                fp.amountpaid = CType(txtAmountPaid.Text, Decimal)
                fp.userdetail = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                fp.Amountdue = principalDue
                fp.datepaid = dtpDatePaid.Value.Date

                ' The mode follows the same name groups as cboCashTransfer_SelectedIndexChanged:
                ' cash names give CASH, bank names CHEQUE; any other name leaves paymentmode unset
                ' here.
                If accountItemName.ToLower = "Freight Sterling Cash".ToLower Or accountItemName.ToLower = "Freight Local Cash".ToLower Then
                    fp.paymentmode = "CASH"

                ElseIf accountItemName.ToLower = "Sterling Bank Account".ToLower Or accountItemName.ToLower = "Freight Local Account".ToLower Then
                    fp.paymentmode = "CHEQUE"

                End If

                ' The invoice only carries a Freight with the selected FreightID and a currency
                ' built from currID and the symbol in lblCurrency; the other values are defaults.
                fp.invoice = New freightinvoice(0, decimal.Zero, Nothing, Nothing, Nothing, "", Nothing, "", "", decimal.Zero, decimal.Zero, "", decimal.Zero, New Freight(FreightID, Decimal.Zero, New freightcurrency(currID, "", decimal.Zero, lblCurrency.Text, Nothing, Nothing, "", ""), Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero, "", Decimal.Zero, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, "", Nothing, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, Decimal.Zero, Nothing, Nothing, Nothing, Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero), decimal.Zero, decimal.Zero)
                ' An empty cheque object is attached in every case, cash or cheque.
                Dim chq As New chequenumber(0, "", "", Nothing, 0, decimal.Zero, Nothing, Nothing, "", Nothing, 0, "", Nothing)


                fp.cheque = chq

                Dim f1 As New freightpayment(0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Nothing, Nothing, "", Nothing, Nothing, Nothing, "")


                ' A Nothing result leaves the form as it is so the user can retry; a result
                ' reloads the pending rows, clears the inputs and disables pnlMain until another
                ' row is clicked.
                f1 = fp.addLineFreightPayment(bankID, CrAccountID, CrAccountItemID, CraccType, accountItemName)
                If f1 IsNot Nothing Then

                    loadfreightinvoices()
                    Cleaner()
                    pnlMain.Enabled = False
                Else

                    Exit Sub
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "")
        End Try

    End Sub
    Private Sub Cleaner()
        ' Clearing the text raises txtAmountPaid_TextChanged with an empty box, which counts as 0.
        txtAmountPaid.Text = ""
        ' Reloading the accounts also sets CrAccountID to 0, so the next payment needs an account
        ' picked again unless a selection change on the combo sets it.
        loadCashTransferFrom()

        pnlCashInHand.Visible = False
        pnlCheque.Visible = False
    End Sub

    Private Sub txtAmountPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        Try
            ' Empty text counts as 0. Remainder = principalAmt − (amtPaid + typed), floored at 0:
            ' with principalAmt 1000 and amtPaid 300, typing 500 shows 200 and typing 800 shows 0.
            ' Non-numeric text throws into the Catch, so the labels and btnRecord keep their
            ' previous state.
            If (amtPaid + CType(IIf((txtAmountPaid.Text = ""), 0, txtAmountPaid.Text), decimal)) >= principalAmt Then
                lblAmountDue.Text = 0
            ElseIf (CType(IIf((txtAmountPaid.Text = ""), 0, txtAmountPaid.Text), decimal) + amtPaid) < principalAmt Then
                lblAmountDue.Text = principalAmt - (amtPaid + CType(IIf((txtAmountPaid.Text = ""), 0, txtAmountPaid.Text), decimal))
            End If

            ' For local-assets accounts the typed amount times eRate is shown, e.g. 200 at rate
            ' 1.5 shows 300.
            If CraccType = "Freight Local Assets" Then
                pnlLocalConvert.Visible = True
                lblConvertedAmtDue.Text = IIf((txtAmountPaid.Text = ""), 0, txtAmountPaid.Text) * eRate
            Else
                pnlLocalConvert.Visible = False

            End If
            btnRecord.Enabled = True
        Catch ex As Exception

        End Try
      

    End Sub

    Private Sub lnkFreightDoc_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFreightDoc.LinkClicked
        UINewFreight.Show()
    End Sub

    Private Sub lnkNewFreight_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewFreight.LinkClicked
        frmFreight.Show()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        selectFreightByPeriod()
    End Sub

    ''' <summary>
    ''' Arrow keys move the selection without a click, so the click logic is re-run to load the
    ''' newly selected row; errors are swallowed.
    ''' </summary>
    Private Sub lvFreight_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvFreight.KeyUp
        Try
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                lvFreight_Click(sender, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecord.Click

        Try
            ' Answering No returns before any check, leaving all inputs in place.
            If MsgBox("Is the date correct? ", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Check Date") = MsgBoxResult.No Then Return

            ' Rejects more than the row's due, e.g. due 700 with 750 typed; an equal amount
            ' passes. Empty or non-numeric text throws into the silent Catch.
            If CDec(txtAmountPaid.Text) > principalDue Then
                MsgBox("Cannot accept amount more than amountdue", MsgBoxStyle.Information, "")
                txtAmountPaid.Focus()
                Exit Sub
            End If
            ' Without a chosen account nothing is saved and no message is shown.
            If CrAccountID > 0 Then
                saveinfo()
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then clicks btnRefresh, which reloads the list through
    ''' selectFreightByPeriod; any other text does nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim day As Integer = 1
                ' Covers the first to the last day of the current month, with DaysInMonth giving
                ' 28 to 31.
                Dim daysInMonth As Integer = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim MyDate1 As New DateTime(Now.Year, Now.Month, 1)
                Dim MyDate2 As New DateTime(Now.Year, Now.Month, daysInMonth)

                dtpFrom.Value = MyDate1
                dtpTo.Value = MyDate2

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim day As Integer = 1
                Dim daysInMonth As Integer = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim MyDate1 As New DateTime(Now.Year, Now.Month, 1)
                Dim MyDate2 As Date = Date.Today
                dtpFrom.Value = MyDate1
                dtpTo.Value = MyDate2


                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so the result is the last instant of the previous day;
                ' selectFreightByPeriod uses .Date, so the query covers yesterday.
                Dim aDay = New TimeSpan(1)
                Dim anotherDay As Date
                anotherDay = Now.Date.Subtract(aDay)
                dtpFrom.Value = anotherDay
                dtpTo.Value = anotherDay
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then

                Dim day As Integer = 1

                Dim oldmonth As Integer = Now.Month - 1


                ' Month 1 gives oldmonth 0, which wraps to December of the previous year; other
                ' months stay in the current year.
                If oldmonth = 0 Then
                    oldmonth = 12
                    Dim olderyear As Integer = Now.Year - 1
                    Dim daysinmonth As Integer = System.DateTime.DaysInMonth(olderyear, oldmonth)
                    Dim MyDate3 As New DateTime(olderyear, oldmonth, 1)
                    Dim MyDate4 As New DateTime(olderyear, oldmonth, daysinmonth)

                    dtpFrom.Value = MyDate3
                    dtpTo.Value = MyDate4

                    btnRefresh.PerformClick()
                Else
                    Dim olderyear As Integer = Now.Year
                    Dim daysinmonth As Integer = System.DateTime.DaysInMonth(olderyear, oldmonth)
                    Dim MyDate3 As New DateTime(olderyear, oldmonth, 1)
                    Dim MyDate4 As New DateTime(olderyear, oldmonth, daysinmonth)

                    dtpFrom.Value = MyDate3
                    dtpTo.Value = MyDate4

                    btnRefresh.PerformClick()
                End If

            ElseIf cboDate.Text = "This year" Then

                Dim MyDate3 As New DateTime(Now.Year, 1, 1)
                Dim MyDate4 As New DateTime(Now.Year, 12, 31)

                dtpFrom.Value = MyDate3
                dtpTo.Value = MyDate4

                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then

                Dim MyDate3 As New DateTime(Now.Year - 1, 1, 1)
                Dim MyDate4 As New DateTime(Now.Year - 1, 12, 31)

                dtpFrom.Value = MyDate3
                dtpTo.Value = MyDate4

                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then

                Dim MyDate3 As New DateTime(Now.Year, 1, 1)
                Dim MyDate4 As Date = Date.Today
                dtpFrom.Value = MyDate3
                dtpTo.Value = MyDate4

                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then

                Dim MyDate3 As New DateTime(Now.Year - 1, 1, 1)
                ' Ends on today's date one year back; AddYears maps February 29 to February 28.
                Dim MyDate4 As Date = Date.Today.AddYears(-1)
                dtpFrom.Value = MyDate3
                dtpTo.Value = MyDate4

                btnRefresh.PerformClick()

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Keeps From not after To: moving From past To drags To along with it.
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            ' Moving To before From pulls From back to the same date.
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtSearch.TextLength > 0 Then
            selectFreightByParameter()
        End If
    End Sub

    Private Sub lnkLoadPending_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadPending.LinkClicked
        ' Brings back the pending list after a date or search filter.
        loadfreightinvoices()
    End Sub

    Private Sub cboCashBank_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCashBank.SelectionChangeCommitted
        ' SelectionChangeCommitted fires only for user choices, so a bank selected by
        ' loadFreightBanks itself does not set bankID.
        bankID = CType(cboCashBank.SelectedItem, bank).bankid
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim keepCurr As String = Curr
        Dim keepID As Short = currID
        UIManageCurrency.ShowDialog()
        ' Re-reads the rate after the dialog closes. A selected row keeps its own currency and
        ' currency labels.
        loadCur()
        ' A row counts as active while pnlMain is enabled with a freight id; after a successful
        ' save pnlMain is disabled, so the default currency from loadCur stays.
        If pnlMain.Enabled AndAlso FreightID <> 0 Then
            Curr = keepCurr
            currID = keepID
            lblCurrency.Text = Curr
            lblCurr1.Text = Curr
            lblCurr2.Text = Curr
        End If

    End Sub

    Private Sub cboCashBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashBank.SelectedIndexChanged

    End Sub
End Class
