' Handles paying checked petty cash requests, choosing the account the money comes from, and
' finding bills of lading from a house BL or container number. Changing the currency sets
' CurrencyId, then reloads the expense charges, the pay-from accounts and the request list.
' Choosing a pay-from account fills the CrAccount fields and shows the cheque, cash-in-hand or
' petty cash panel. Checking list rows sums their amounts into lblTotalToPay and sets the buttons
' by each row's status. btnPay_Click reads that total and CrAccountName before calling
' MakePayment, so an account and rows must be chosen first.
Imports LansaVex
Imports BrightIdeasSoftware
Imports Stimulsoft.Controls

Partial Public Class UIPettyCashRequest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pays only after a payment mode is chosen and the user confirms the date. Answering No ends
    ''' the handler without changing anything.
    ''' </summary>
    Private Sub btnPay_Click(sender As Object, e As EventArgs) Handles btnPay.Click
        If cboCashTransfer.Text = "" Then
            MsgBox("Please select Payment Mode")
            Exit Sub
        End If
        Dim answer As Integer
        answer = MsgBox("Is the payment date correct?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Payment Date")
        If answer = MsgBoxResult.Yes Then
            ' VB's And binds tighter than Or, so this reads (balance = 0 And petty) Or (total >
            ' balance And petty), and the balance check applies only when CrAccountName contains
            ' "Petty" in any letter case. Neither And nor Or short-circuits, so every part is
            ' evaluated. With a balance of 500 and a total of 750 on a petty cash account, payment
            ' is blocked; on a bank account it proceeds.
            If CDec(lblCurrentBalance.Text) = 0 And CrAccountName.ToLower.Contains("petty") Or CDec(lblTotalToPay.Text) > CDec(lblCurrentBalance.Text) And CrAccountName.ToLower.Contains("petty") Then
                MsgBox("No petty cash or not enough", MsgBoxStyle.Information, "Petty Cash")
                Exit Sub
            End If
            ' Any exception from MakePayment is shown to the user. The checkbox is reset
            ' only when MakePayment returns normally.
            Try
                MakePayment()
                chkbxAll.Checked = False
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Payment")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the shipment picker modally and reads the shared NewBillofLading afterwards, copying
    ''' it only when the operational expenses panel is showing. Clearing it afterwards stops
    ''' UIPettyCashRequest_Enter from applying the same value again.
    ''' </summary>
    Private Sub btnOperationalExpenseBL_Click(sender As Object, e As EventArgs) Handles btnOperationalExpenseBL.Click
        UICurrentShipment.ShowDialog()
        If pnlOperationalExpenses.Visible = True Then
            txtOpExpensesBL.Text = NewBillofLading
        Else
            txtOpExpensesBL.Text = ""
        End If
        NewBillofLading = ""
    End Sub

    ''' <summary>
    ''' Runs on every change of non-empty text, so a lookup happens per keystroke. The norrarix
    ''' built here only gives access to selectHouseByHseLading, whose result replaces it. Any
    ''' exception goes to houseLookupFailed with the client panel.
    ''' </summary>
    Private Sub txtOpExpensesBL_TextChanged(sender As Object, e As EventArgs) Handles txtOpExpensesBL.TextChanged
        Try
            If txtOpExpensesBL.Text.Length > 0 Then
                Dim mhouse As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                mhouse = mhouse.selectHouseByHseLading(txtOpExpensesBL.Text)
                ' A house with no ocean master counts as not found: the client panel is hidden and
                ' focus goes back to the BL box.
                If mhouse.oceanmaster Is Nothing Then
                    txtOpExpensesBL.Focus()
                    pnlOPExpClient.Visible = False
                Else
                    ' Builds the client label, e.g. name "ABC" and number "C12" give "ABC [C12 ]".
                    ' The ids and container count stored below are left in form fields for other
                    ' handlers to use.
                    lblOpExpensesClient.Text = mhouse.consignee.name + " [" + mhouse.consignee.clientnumber + " ]"
                    clientid = mhouse.consignee.clientid
                    ohid = mhouse.norrarixid
                    pnlOPExpClient.Visible = True
                    myomid = mhouse.oceanmaster.oceanmasterid
                    NoOfContainers = mhouse.oceanmaster.noofunits
                    lblNoOfContainersOps.Text = mhouse.oceanmaster.noofunits
                    lblContainerType.Text = mhouse.oceanmaster.mycontainertype.containertypename
                End If
            End If
        Catch ex As Exception
            houseLookupFailed(ex, pnlOPExpClient)
        End Try
    End Sub

    Private Sub btnViewPaid_Click(sender As Object, e As EventArgs) Handles btnViewPaid.Click
        ' Only the date part of the request date is passed, with the request's currency.
        Dim upettycash As New UIPaidPettyCash(dtpDate.Value.Date, CurrencyId)


        upettycash.ShowDialog()
    End Sub

    ''' <summary>
    ''' If the selected item cannot be cast to a destination, the error is swallowed and origID
    ''' keeps its previous value.
    ''' </summary>
    Private Sub cboOrigin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOrigin.SelectedIndexChanged
        Try
            origID = DirectCast(cboOrigin.SelectedItem, destination).destinationID

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDriver.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Refreshes the list whenever the form is entered, then puts a pending NewBillofLading into
    ''' whichever of the three BL boxes has its panel visible. The hidden boxes are cleared, and the
    ''' shared value is emptied so it is applied only once.
    ''' </summary>
    Private Sub UIPettyCashRequest_Enter(sender As Object, e As EventArgs) Handles Me.Enter
        fill_Listview()

        Dim mdaystartamount As New daystartamount(0D, Date.MinValue, Date.MinValue, "", "", "", Nothing, 0, 0D, 0D, Nothing)
        If NewBillofLading <> "" Then
            If pnlCustomerAccount.Visible = True Then
                txtHouseBL.Text = NewBillofLading
            Else
                txtHouseBL.Text = ""
            End If
            If pnlCarNumbers.Visible = True Then
                txtBLNo.Text = NewBillofLading
            Else
                txtBLNo.Text = ""
            End If
            If pnlOperationalExpenses.Visible = True Then
                txtOpExpensesBL.Text = NewBillofLading
            Else
                txtOpExpensesBL.Text = ""
            End If
            NewBillofLading = ""
        End If

        ' A pending transAmount fills the amount box only when that box is empty. It is then reset
        ' to 0, so it is applied once.
        If transAmount <> 0 And txtAmount.TextLength <= 0 Then
            txtAmount.Text = transAmount
            transAmount = 0
        End If
    End Sub

    Private Sub btnTrackJob_Click(sender As Object, e As EventArgs) Handles btnTrackJob.Click
        loadTrackingForm()
    End Sub


    Private Sub chkbxCompanytruck_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCompanytruck.CheckedChanged
        If chkbxCompanytruck.Checked = True Then
            cb.loadCarNumbers(CboCarNumber)
        Else
            cb.loadAllDBCarNumbers(CboCarNumber)
        End If
    End Sub

    ''' <summary>
    ''' Future dates are pulled back to today. Setting Value raises this event again, and that
    ''' second pass refreshes the list and syncs the payment date, so Exit Sub keeps the work from
    ''' running twice.
    ''' </summary>
    Private Sub dtpDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpDate.ValueChanged
        If dtpDate.Value.Date > Now.Date Then
            dtpDate.Value = Now.Date
            Exit Sub
        End If
        fill_Listview()
        ' The payment date follows the request date whenever the request date changes.
        dtpPaymentDate.Value = dtpDate.Value

    End Sub

    Private Sub txtContainerNumber_TextChanged(sender As Object, e As EventArgs) Handles txtContainerNumber.TextChanged
        Try
            ' The lookup starts only once the text is longer than 8 characters, i.e. from the 9th
            ' character typed. Lookup errors are ignored.
            If txtContainerNumber.TextLength > 8 Then
                BillOfLadingFromContainer(txtContainerNumber.Text)
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' When a bill of lading is found, it fills txtBLNo and replaces the typed container number
    ''' with the stored one. If the stored number differs, that assignment raises TextChanged again
    ''' and repeats the lookup.
    ''' </summary>
    Private Sub BillOfLadingFromContainer(contNo As String)
        Dim mhouse As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
        Try
            mhouse = mhouse.SelectBilofLadingfromContainerNumber(txtContainerNumber.Text)
            If mhouse.billoflading <> "" Then
                txtBLNo.Text = mhouse.billoflading
                txtContainerNumber.Text = mhouse.oceanmaster.containernumber
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets every row's check state to match the checkbox. Each change raises
    ''' lvAccountsCur_ItemChecked, so the total and button states are rebuilt once per row.
    ''' </summary>
    Private Sub chkbxAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAll.CheckedChanged

        With lvAccountsCur
            If chkbxAll.Checked = True Then
                Dim i As Integer
                For i = 0 To .Items.Count - 1
                    .Items.Item(i).Checked = True
                Next
            Else
                Dim i As Integer
                For i = 0 To .Items.Count - 1
                    .Items.Item(i).Checked = False
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' After reversing, hides the link, unchecks all rows and reloads the list, so the reversed
    ''' request shows with its new status.
    ''' </summary>
    Private Sub lnkReversePayment_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkReversePayment.LinkClicked
        If MsgBox("Please confirm reversal", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Petty Cash Payment Reversal") = MsgBoxResult.Ok Then
            ReversePayment()

            lnkReversePayment.Visible = False
            chkbxAll.Checked = False
            fill_Listview()
        End If
    End Sub

    Private Sub loadTrackingForm()
        ' Opens tracking non-modally, owned by MainForm1, using the form's current bol, ohid and
        ' omid values.
        Dim utrack As New UIShipmentMonitoring(bol, ohid, omid, "")
        utrack.Show(MainForm1)
    End Sub

    ''' <summary>
    ''' CurrencyId is set first because the charge list, the pay-from accounts and the request list
    ''' that follow are all loaded for it.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        CurrencyId = DirectCast(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
        txtBillCurRate.Text = DirectCast(cboCurrency.SelectedItem, freightcurrency).exchangerate
        cb.loadExpenseCharges(cboExpDescription, CurrencyId)
        loadTransferFrom()
        fill_Listview()
    End Sub

    ''' <summary>
    ''' Billable charges whose account name contains "transport" show the car-numbers panel. All
    ''' other cases show the customer account panel and clear the house BL. Nothing changes while no
    ''' description is chosen, and cast errors are ignored.
    ''' </summary>
    Private Sub chkbxBillable_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxBillable.CheckedChanged
        Try
            If cboExpDescription.Text.Length > 0 Then
                If chkbxBillable.Checked = True And DirectCast(cboExpDescription.SelectedItem, charge).Account.accountName.ToLower.Contains("transport") Then
                    pnlCarNumbers.Visible = True
                    pnlCustomerAccount.Visible = False
                Else
                    pnlCustomerAccount.Visible = True
                    pnlCarNumbers.Visible = False
                    txtHouseBL.Text = ""
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Recomputes from all checked objects, not only the row that changed. Button text and state
    ''' are set row by row, so later rows override earlier ones. For example, a pending 100 followed
    ''' by an approved 50 gives 150, with Approve reading "UNAPPROVE". With nothing checked, Pay,
    ''' Approve and Authorize are disabled.
    ''' </summary>
    Private Sub lvAccountsCur_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvAccountsCur.ItemChecked
        Dim ltotaltopay As Decimal = 0
        If lvAccountsCur.CheckedObjects.Count = 0 Then
            btnPay.Enabled = False
            btnApprove.Enabled = False
            btnAuthorize.Enabled = False

        End If
        For Each ch As pettycashtransaction In lvAccountsCur.CheckedObjects
            With ch
                ltotaltopay += .expenseamount
                If ltotaltopay = 0 Then
                    btnPay.Enabled = False
                    btnApprove.Enabled = False
                ElseIf ltotaltopay > 0 And .RequestStatus = "AUTHORIZED" Then
                    btnAuthorize.Text = "UNAUTHORIZE"
                    If AccountingAuthorizer = True Then
                        btnAuthorize.Enabled = True
                    End If

                    btnApprove.Enabled = False
                    If AccountsPayable = True Then
                        btnPay.Enabled = True
                        pnlDatePaid.Visible = True
                        pnlTransferFrom.Visible = True
                    End If

                ElseIf ltotaltopay > 0 And .RequestStatus.ToLower = "Pending".ToLower Then
                    btnApprove.Text = "APPROVE"
                    If AccountingAuthorizer = True Or AccountingApprover = True Then
                        btnApprove.Enabled = True
                        btnApprove.Visible = True
                    End If

                ElseIf ltotaltopay > 0 And .RequestStatus = "APPROVED" Then
                    If AccountingAuthorizer = True Then
                        btnAuthorize.Enabled = True
                        btnAuthorize.Visible = True
                        btnAuthorize.Text = "AUTHORIZE"
                    End If
                    If AccountingAuthorizer = True Or AccountingApprover = True Then
                        btnApprove.Enabled = True
                        btnApprove.Text = "UNAPPROVE"
                    End If
                ElseIf ltotaltopay > 0 And .RequestStatus = "PAID" Then
                    btnAuthorize.Enabled = False
                    btnApprove.Enabled = False
                    btnApprove.Text = "APPROVE"
                    If AccountsPayable = True Then
                        lnkReversePayment.Visible = True
                    End If
                End If
            End With
        Next
        ' btnPay_Click later converts this label with CDec to compare against the balance.
        lblTotalToPay.Text = ltotaltopay
    End Sub

    ''' <summary>
    ''' Switches to edit mode and locks the list, so the selected row cannot change while it is
    ''' being edited.
    ''' </summary>
    Private Sub lvAccountsCur_DoubleClick(sender As Object, e As EventArgs) Handles lvAccountsCur.DoubleClick
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        cboExpDescription.Focus()
        btnExit.Text = "&Cancel"
        lvAccountsCur.Enabled = False
    End Sub

    Private Sub lvAccountsCur_KeyUp(sender As Object, e As KeyEventArgs) Handles lvAccountsCur.KeyUp
        ' Up and Down reuse the click handler, so moving between rows with the keyboard behaves
        ' like clicking. Delete goes through btnDelete so the same delete path runs.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvAccountsCur_Click(sender, e)
        End If
        If e.KeyCode = Keys.Delete Then
            btnDelete.PerformClick()
        End If
    End Sub

    Private Sub btnRefreshList_Click(sender As Object, e As EventArgs) Handles btnRefreshList.Click
        fill_Listview()
    End Sub

    Private Sub cboCashBank_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' With no selection, driverID keeps its earlier value. A failed cast sets it to 0. Either way,
    ''' car numbers are reloaded for the resulting driverID.
    ''' </summary>
    Private Sub cboDriver_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboDriver.SelectedValueChanged
        Try
            If cboDriver.SelectedItem IsNot Nothing Then
                driverID = DirectCast(cboDriver.SelectedItem, employee).employeeid
            End If
        Catch ex As Exception
            driverID = 0
        End Try
        cb.loadEmployeeCarNumber(CboCarNumber, driverID)
    End Sub

    Private Sub cboHouseBL_SelectedIndexChanged(sender As Object, e As EventArgs)
        txtHouseBL.Text = cboHouseBL.Text
    End Sub

    Private Sub cboHouseBL_TextChanged(sender As Object, e As EventArgs)
        ' The search runs only from the fourth character onward.
        If cboHouseBL.Text.Length > 3 Then
            cb.loadNorrarixCombo(cboHouseBL, cboHouseBL.Text)
        End If
    End Sub

    ''' <summary>
    ''' Fills the pay-from combo for the current CurrencyId.
    ''' </summary>
    Private Sub loadTransferFrom()
        Dim ss As New loadsticombos()
        ss.loadPayFromAccount(cboCashTransfer, CurrencyId)
    End Sub

    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            ' The ids are zeroed first, so a failed cast leaves them at 0 instead of pointing at
            ' the previously chosen account.
            CrAccountID = 0
            CrAccountItemID = 0
            CraccType = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = DirectCast(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            AccountItemName = DirectCast(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountName
            Dim cb As New loadsticombos()
            ' The branches are tested in order, so bank names win over cash names. The cash branch
            ' excludes account names containing "petty cash", sending those to the petty cash
            ' branch unless the item name is exactly "Cash". The comparisons ignore case.
            If AccountItemName.ToUpper = "Checking Account".ToUpper Or AccountName.ToUpper.Contains("BANK") Or AccountItemName.ToUpper.Contains("BANK") Then
                cb.loadCheckingbanks(cboCashBank, CurrencyId, CrAccountID, CrAccountItemID)
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
                pnlPettyCashBalance.Visible = False
            ElseIf AccountItemName.ToUpper = "Savings Account".ToUpper Then
                cb.loadSavingsbanks(cboCashBank, CurrencyId)
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
                pnlPettyCashBalance.Visible = False
            ElseIf AccountItemName.ToLower = "Cash".ToLower Or (AccountName.ToUpper.Contains("CASH") And Not AccountName.ToLower.Contains("petty cash")) Then
                cashBalance()
                pnlCashInHand.Visible = True
                pnlCheque.Visible = False
                pnlPettyCashBalance.Visible = False
            ElseIf AccountItemName.ToLower.Contains("petty cash") Or AccountName.ToLower.Contains("petty cash") Then
                PettyCashBalance()
                pnlCashInHand.Visible = False
                pnlCheque.Visible = False
                pnlPettyCashBalance.Visible = True
            Else
                ' Unrecognised accounts get no bank list, and checkBankID is reset so no earlier
                ' bank carries over.
                cboCashBank.DataSource = Nothing
                cboCashBank.Items.Clear()
                cboCashBank.Enabled = False
                checkBankID = 0
            End If

            ' The item name is preferred. For example, item "Petty Cash" gives CrAccountName
            ' "Petty Cash", which turns on the balance check in btnPay_Click.
            If AccountItemName.Length > 0 Then
                CrAccountName = AccountItemName
            Else
                CrAccountName = AccountName
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted is raised only by the user's choice, not when the list is loaded in
    ''' code, so checkBankID changes only on an explicit pick.
    ''' </summary>
    Private Sub cboCashBank_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCashBank.SelectionChangeCommitted
        Try
            checkBankID = DirectCast(cboCashBank.SelectedItem, bank).bankid
        Catch ex As Exception

        End Try
    End Sub
End Class
