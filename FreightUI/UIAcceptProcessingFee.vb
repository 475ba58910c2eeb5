' Records payments of freight processing fees. Unpaid fee rows for a date range or a search text
' are listed in lvFreight. The user picks a row, then chooses whether the fee was paid at origin
' or at destination, and for destination picks the source account and either a bank or cash.
' Choosing a row, choosing a source account and toggling the radio buttons each fill form fields
' that saveinfo then reads together. btnRecord confirms the entry and checks it before saving; a
' successful save reloads the list and resets the form.
Imports LansaVex
Public Class UIAcceptProcessingFee
    Dim AccountName As String = ""
    Dim accountItemName As String = ""
    ''' <summary>
    ''' Set from the selected source account in cboCashTransfer_SelectedIndexChanged and read by
    ''' saveinfo. A value of 0 means no destination source is chosen, and btnRecord then refuses to
    ''' save a destination payment.
    ''' </summary>
    Dim DrAccountID As Int16 = 0
    Dim DrAccountItemID As Int16 = 0
    ''' <summary>
    ''' Taken from whichever bank is selected in cboCashBank after a bank list loads. A value above
    ''' 0 makes saveinfo choose CHEQUE as the payment mode.
    ''' </summary>
    Dim bankID As Int16 = 0
    Dim DraccType As String = ""
    Dim creditNoteAmt As Decimal = 0
    Dim taxTableID As Int16 = 0
    Dim tottax As Decimal = 0
    Dim noteID As Integer
    Dim crNoteChargeAmt As Decimal = 0
    Dim crNoteTax As Decimal = 0
    Dim Curr As String
    Dim freightCurr As String
    Dim freightCurrID As Int16
    Dim FreightID As Integer
    Dim l As New loadsticombos
    Dim amtPaid As Decimal
    ''' <summary>
    ''' Holds the currency sent with the payment. loadCurrency sets it to the default currency and
    ''' loadFreightCurrency overwrites it, so it follows whichever radio button was toggled last.
    ''' </summary>
    Dim currID As Int16
    Dim eRate As Decimal

    Private Sub UIPayFreightPrincipals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting rbDestination here fires its CheckedChanged handler, which shows the
        ' payment-details panel before the default currency label is filled.
        loadFreightProcessingFeesNotPaid()

        rbDestination.Checked = True
        loadCurrency()
        lblCurrency.Text = Curr
    End Sub

    Private Sub loadCashTransferFrom()
        Dim l As New loadsticombos
        ' The method declares a local loader that shadows the class field l and refills the
        ' source-account combo. Cleaner also calls it to clear the previous choice.
        l.loadCurrentAssets(cboCashTransfer, 1)
    End Sub

    Private Sub loadCurrency()
        Dim empcurr As New currency(0, "")
        empcurr = empcurr.selectcurrency
        Curr = empcurr.currencyname
        currID = empcurr.currencyid
    End Sub

    ''' <summary>
    ''' Used for origin payments. If DefaultFreightSetUpCurrency returns Nothing, freightCurr,
    ''' currID and eRate keep their earlier values, and any exception is swallowed with no message.
    ''' </summary>
    Private Sub loadFreightCurrency()
        Try

            Dim fCurr As New freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
            fCurr = fCurr.DefaultFreightSetUpCurrency
            If Not fCurr Is Nothing Then
                freightCurr = fCurr.currencysymbol
                currID = fCurr.freightcurrencyid
                eRate = fCurr.exchangerate
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Column order matters. Subitem 0 is the booking number and subitem 7 is the freight id that
    ''' lvFreight_Click reads, so a new column must not be inserted before index 7.
    ''' </summary>
    Private Sub loadFreightProcessingFeesNotPaid()
        Try
            Dim loadpayfreightprincipals As New freightadminpayment(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, Nothing, "")
            Dim unpaidprincipals As ArrayList = loadpayfreightprincipals.selectFreightProcessingFeesNotPaid(dtpFrom.Value.Date, dtpTo.Value.Date)
            lvFreight.Items.Clear()
            For Each pcharges As freightadminpayment In unpaidprincipals
                Dim lvi As New ListViewItem(pcharges.freight.House.oceanmaster.bookingnumber)
                With lvi.SubItems
                    .Add(pcharges.freight.House.oceanmaster.billoflading)
                    .Add(pcharges.freight.House.consignee.name)
                    .Add(pcharges.amountpaid)
                    ' A stored date paid of 2000-01-01 is shown as N instead of the date.
                    If pcharges.datepaid = "2000-01-01" Then
                        .Add("N")
                    Else
                        .Add(pcharges.datepaid)
                    End If
                    .Add(pcharges.PlacePaid)
                    .Add(pcharges.paymentmode)
                    .Add(pcharges.freight.freightid)
                    .Add(pcharges.freightpaymentid)
                End With
                lvFreight.Items.Add(lvi)
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills lvFreight with a different layout: the currency symbol comes first, followed by the
    ''' freight and commission figures. In this layout index 7 holds freightDocumentCommission.
    ''' </summary>
    Private Sub selectFreightByPeriod()
        Try
            Dim loadfreight As New Freight(0, 0, Nothing, Nothing, 0, 0, 0, "", 0, Nothing, 0, 0, 0, 0, "", Nothing, Nothing, 0, 0, 0, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, 0, 0, 0)
            Dim freightlist As ArrayList = loadfreight.selectFreightByPeriod(dtpFrom.Value.Date, dtpTo.Value.Date)
            lvFreight.Items.Clear()
            For Each frt As Freight In freightlist
                Dim lvi As New ListViewItem(frt.myfreightcurrency.currencysymbol)
                With lvi.SubItems
                    .Add(frt.House.oceanmaster.bookingnumber)
                    .Add(frt.House.oceanmaster.billoflading)
                    .Add(frt.House.oceanmaster.containernumber)
                    .Add(frt.freight)
                    .Add(frt.LineFreight)
                    .Add(frt.ActualFreightCommission)
                    .Add(frt.freightDocumentCommission)
                    .Add(frt.LineFreight)
                    .Add(frt.LinePrincipalTotalPaid)
                    .Add(frt.LinePrincipalFreightDue)
                    .Add(frt.freightid)
                    .Add(frt.myfreightcurrency.freightcurrencyid)
                End With
                lvFreight.Items.Add(lvi)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub selectFreightByParameter()
        Try
            Dim loadpayfreightprincipals As New freightadminpayment(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, Nothing, "")
            ' This is the same query name with a text argument in place of the date range. The
            ' rows are built exactly as in loadFreightProcessingFeesNotPaid so that the column
            ' indexes match.
            Dim unpaidprincipals As ArrayList = loadpayfreightprincipals.selectFreightProcessingFeesNotPaid(txtSearch.Text)
            lvFreight.Items.Clear()
            For Each pcharges As freightadminpayment In unpaidprincipals
                Dim lvi As New ListViewItem(pcharges.freight.House.oceanmaster.bookingnumber)
                With lvi.SubItems
                    .Add(pcharges.freight.House.oceanmaster.billoflading)
                    .Add(pcharges.freight.House.consignee.name)
                    .Add(pcharges.amountpaid)
                    If pcharges.datepaid = "2000-01-01" Then
                        .Add("N")
                    Else
                        .Add(pcharges.datepaid)
                    End If
                    .Add(pcharges.PlacePaid)
                    .Add(pcharges.paymentmode)
                    .Add(pcharges.freight.freightid)
                    .Add(pcharges.freightpaymentid)
                End With
                lvFreight.Items.Add(lvi)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvFreight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvFreight.Click

        ' This line assumes a row is selected. The click and the arrow-key handler both reach this
        ' point only through the list.
        Dim lvi As ListViewItem = lvFreight.SelectedItems(0)
        ' Index 7 is the freight id column of the fee lists. The value is converted implicitly to
        ' Integer and later passed to the Freight constructor in saveinfo.
        FreightID = lvi.SubItems(7).Text
        lvi = Nothing
        pnlMain.Enabled = True
        ' The source-account combo is loaded only while it is blank, so a choice the user already
        ' made is kept when they switch to another row.
        If cboCashTransfer.Text = "" Then
            loadCashTransferFrom()
        End If

    End Sub

    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            ' The IDs are zeroed first. If a cast below throws, they stay 0 and btnRecord then
            ' blocks a destination save, rather than reusing the previous account.
            DrAccountID = 0
            DrAccountItemID = 0
            DraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            DrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            DrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            accountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName

            Dim r As New loadsticombos
            ' Both sides are lowercased, so the match ignores case. A checking account loads only
            ' the banks tied to this account and item, while a savings account loads all savings
            ' banks.
            If accountItemName.ToLower = "Checking Account".ToLower Then
                r.loadCheckingbanks(cboCashBank, 1, DrAccountID, DrAccountItemID)
                ' bankID is read from the combo's selection right after loading. If the list is
                ' empty, the cast throws and the catch leaves the rest of the setup undone.
                bankID = CType(cboCashBank.SelectedItem, bank).bankid
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf accountItemName.ToLower = "Savings Account".ToLower Then
                r.loadSavingsbanks(cboCashBank, 1)
                bankID = CType(cboCashBank.SelectedItem, bank).bankid
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf accountItemName.ToLower = "Cash".ToLower Then
                cashBalance()
                pnlCashInHand.Visible = True
                pnlCheque.Visible = False
            End If

            ' An empty item name falls back to the account name. That value is what saveinfo
            ' compares against Cash and sends as the item name.
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If
            ' The amount box becomes editable only after a source is chosen, and typing in it
            ' enables btnRecord.
            txtAmountPaid.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cashBalance()
        Dim currentasset As New accountItem(0, "", "", 0, Nothing, "")
        ' The argument 1 is passed as given. The label shows the returned balance as information
        ' only and is not checked against the amount paid.
        currentasset = currentasset.selectcashbalance(1)
        lblCashInHand.Text = currentasset.AccountItemBalance
    End Sub

    Private Sub loadBanks()
        ' Matches on the account name rather than the item name, using the same case-insensitive
        ' comparison. Any other name leaves the panels and bankID unchanged.
        If AccountName.ToLower = "Sterling Bank Account".ToLower Then
            l.loadSterlingbanks(cboCashBank)
            bankID = CType(cboCashBank.SelectedItem, bank).bankid
            pnlCheque.Visible = True
            pnlCashInHand.Visible = False
        ElseIf AccountName.ToLower = "Dollar Bank Account".ToLower Then
            l.loadDollarbanks(cboCashBank)
            bankID = CType(cboCashBank.SelectedItem, bank).bankid
            pnlCheque.Visible = True
            pnlCashInHand.Visible = False
        End If
    End Sub

    Private Sub cashDollarBalance()
        Dim cash As New cashtransactions(0, 0, Nothing)
        cash = cash.selectDollarcashbalance
        lblCashInHand.Text = cash.cashbalance
    End Sub

    Private Sub cashSterlingBalance()
        Dim cash As New cashtransactions(0, 0, Nothing)
        cash = cash.selectSterlingcashbalance
        lblCashInHand.Text = cash.cashbalance
    End Sub


    Private Sub saveinfo()
        Try
            Dim admincharge As New freightadminpayment(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, Nothing, "")
            ' The text is converted implicitly to Decimal here. btnRecord has already checked with
            ' CDec that it parses and is above 0.
            admincharge.amountpaid = txtAmountPaid.Text
            admincharge.userdetail = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            admincharge.freight = New Freight(FreightID, 0, Nothing, Nothing, 0, 0, 0, "", 0, Nothing, 0, 0, 0, 0, "", Nothing, Nothing, 0, 0, 0, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, 0, 0, 0)
            admincharge.datepaid = dtpDatePaid.Value.Date
            ' PlacePaid depends only on the radio buttons: anything other than destination is
            ' stored as ORIGIN.
            If rbDestination.Checked Then
                admincharge.PlacePaid = "DESTINATION"
            Else
                admincharge.PlacePaid = "ORIGIN"
            End If

            ' Order matters here. ORIGIN wins first. For destination, cash comes next, then a typed
            ' cheque number or a chosen bank gives CHEQUE. If nothing matches, paymentmode
            ' keeps the value it was constructed with.
            If rbOrigin.Checked Then
                admincharge.paymentmode = "ORIGIN"
            ElseIf accountItemName.ToLower = "Cash".ToLower Then
                admincharge.paymentmode = "CASH"
            ElseIf txtChequeNo.TextLength > 0 Or bankID > 0 Then
                admincharge.paymentmode = "CHEQUE"
            End If
            ' A cheque record is always attached, even for cash or origin payments. It carries the
            ' typed number, the bank text and the amount.
            Dim cheque As New chequenumber(0, txtChequeNo.Text, cboCashBank.Text, Nothing, 0, txtAmountPaid.Text, Nothing, Nothing, "", Nothing, 0, "", Nothing)
            admincharge.cheque = cheque
            ' For origin payments, every bank and account argument is forced to 0 or blank, so
            ' leftover destination selections are not posted. currID is passed in both cases.
            ' Example: with origin checked and bankID 3, the call receives bank 0.
            If admincharge.addFreightprocessingclientpayment(If(rbOrigin.Checked, 0S, bankID), If(rbOrigin.Checked, 0S, DrAccountID), If(rbOrigin.Checked, 0S, DrAccountItemID), If(rbOrigin.Checked, "", DraccType), If(rbOrigin.Checked, "", accountItemName), currID) Then
                loadFreightProcessingFeesNotPaid()
                Cleaner()
                ' The form is reset and locked only when the add call returns True. On False the
                ' entered values stay so the user can retry.
                pnlMain.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Payment not recorded")
        End Try
    End Sub

    Private Sub Cleaner()
        txtAmountPaid.Text = ""
        txtChequeNo.Text = ""
        loadCashTransferFrom()
        pnlCashInHand.Visible = False
        pnlCheque.Visible = False
        ' Zeroing DrAccountID means the next destination payment needs a fresh source selection
        ' before btnRecord will save. DrAccountItemID and the account names are not reset here.
        bankID = 0
        DrAccountID = 0
    End Sub

    Private Sub txtAmountPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        Try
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
        loadFreightProcessingFeesNotPaid()
    End Sub

    Private Sub lvFreight_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvFreight.KeyUp
        Try
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                ' Arrow keys reuse the click handler, so moving the selection with the keyboard
                ' also picks up the new row's freight id.
                lvFreight_Click(sender, e)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecord.Click
        Try
            Dim res As Integer = MsgBox("Is the date  and Amount correct? ", vbInformation + vbYesNo, "Check Date / Amount")
            If res = vbNo Then
                Exit Sub
            End If
            ' A non-numeric amount makes CDec throw. The empty catch then ends the click without
            ' saving and without a message.
            If CDec(txtAmountPaid.Text) > 0 Then
                ' A destination payment needs a source account (DrAccountID above 0). An origin
                ' payment skips that check because saveinfo sends no account details for it.
                If DrAccountID > 0 Or rbOrigin.Checked Then
                    saveinfo()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkBank_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBank.LinkClicked
        Try
            AddBank.ShowDialog()
            ' Reloads the bank combo after the dialog closes so a newly added bank can be picked.
            l.loadbanks(cboCashBank)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then 'today

                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                ' Each preset sets both pickers and then calls PerformClick on Refresh, which
                ' reloads the unpaid fees for the new range.
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then 'This month

                Dim oDate As Date
                Dim nDate As Date
                Dim dayss As Integer
                Dim day As Integer
                day = 1
                ' Example: in a 30-day month the range runs from day 1 to day 30, from the
                ' DaysInMonth result.
                dayss = Date.DaysInMonth(Now.Year, Now.Month)
                oDate = New Date(Now.Year, Now.Month, day)
                nDate = New Date(Now.Year, Now.Month, dayss)
                dtpFrom.Value = oDate
                dtpTo.Value = nDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then

                Dim oDate As Date
                Dim dayss As Integer
                Dim day As Integer
                day = 1
                ' dayss is computed here but not used. The range ends today.
                dayss = Date.DaysInMonth(Now.Year, Now.Month)
                oDate = New Date(Now.Year, Now.Month, day)
                dtpFrom.Value = oDate
                dtpTo.Value = Date.Today
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then 'yesterday
                ' TimeSpan(1) is a single tick, so subtracting it from today's midnight gives the
                ' last instant of the previous day. Both pickers get that value, and the query
                ' uses only its Date part.
                Dim ts As New TimeSpan(1)
                Dim oDate As Date
                oDate = Now.Date.Subtract(ts)
                dtpFrom.Value = oDate
                dtpTo.Value = oDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then 'Last month

                Dim oDate As Date
                Dim nDate As Date
                Dim dayss As Integer
                Dim days As Integer
                Dim daysInC As Integer
                Dim day As Integer

                day = 1
                ' Example: in January, Now.Month - 1 is 0, so the month becomes 12 and the year
                ' drops by one. In March, the month is 2 and DaysInMonth gives 28 or 29 as the
                ' last day.
                days = Now.Month - 1
                If days = 0 Then
                    days = 12
                    daysInC = Now.Year - 1
                Else
                    daysInC = Now.Year
                End If
                oDate = New Date(daysInC, days, day)
                dayss = Date.DaysInMonth(daysInC, days)
                nDate = New Date(daysInC, days, dayss)
                dtpFrom.Value = oDate
                dtpTo.Value = nDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then 'This year

                Dim oDate As Date
                Dim nDate As Date
                oDate = New Date(Now.Year, 1, 1)
                nDate = New Date(Now.Year, 12, 31)
                dtpFrom.Value = oDate
                dtpTo.Value = nDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then 'Last year

                Dim oDate As Date
                Dim nDate As Date

                oDate = New Date(Now.Year - 1, 1, 1)
                nDate = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = oDate
                dtpTo.Value = nDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then

                Dim oDate As Date

                oDate = New Date(Now.Year, 1, 1)
                dtpFrom.Value = oDate
                dtpTo.Value = Date.Today
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then

                Dim oDate As Date
                Dim nDate As Date

                oDate = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) keeps the same month and day in the previous year. From February 29
                ' it moves to February 28.
                nDate = Date.Today.AddYears(-1)
                dtpFrom.Value = oDate
                dtpTo.Value = nDate
                btnRefresh.PerformClick()

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Keeps the range ordered by moving the other picker. Example: if From is moved past
            ' To, To takes the same date as From. The check runs only when the calendar drop-down
            ' closes.
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty search box does nothing, so the current list stays as it is.
        If txtSearch.TextLength > 0 Then
            selectFreightByParameter()
        End If
    End Sub

    Private Sub lnkLoadPending_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadPending.LinkClicked
        Try
            loadFreightProcessingFeesNotPaid()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub rbDestination_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDestination.CheckedChanged
        If rbDestination.Checked Then
            ' The payment-details panel is visible only for destination payments. Origin payments
            ' carry no account or bank details.
            pnlPayDetails.Visible = True
        Else
            pnlPayDetails.Visible = False
        End If
    End Sub

    Private Sub rbOrigin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOrigin.CheckedChanged
        Try
            If rbOrigin.Checked Then
                ' Origin shows the freight currency and exchange rate and sets currID to the
                ' freight currency id. Switching back calls loadCurrency, which restores the
                ' default currency and currID.
                loadFreightCurrency()
                lblCurrency.Text = freightCurr
                lblRate.Text = eRate
                pnlRate.Visible = False
            Else
                loadCurrency()
                lblCurrency.Text = Curr
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
