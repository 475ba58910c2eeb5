''' <summary>
''' Lists the employees whose salary was processed for a chosen salary date, lets the user check
''' rows, and records a payment from a chosen source account for each checked row. Picking a source
''' in cboCashTransfer sets accountItemName and the credit-account fields. Those values then decide
''' how the other handlers behave: "Cash" and "Checking Account" change which rows may be checked
''' and which panels show. Check changes, department picks and employee-bank picks all recompute the
''' net pay, paid and balance totals by reading the checked rows' cell text. btnAdd_Click validates
''' the input and calls Process, which posts one payroll payment per checked row and then rebuilds
''' the list through emplist.
''' </summary>
Public Class UIProcessPayments
    ''' <summary>
    ''' Rebuilds lvResults from selectEmployeesProcessed, so a reload clears every check. The column
    ''' order built here is the positional layout that every other method reads by index. An
    ''' exception leaves the rows added so far in place and shows the message.
    ''' </summary>
    Private Sub emplist()
        Dim salper As New LansaVex.payrollprocesssalary()
        Dim processedlist As ArrayList
        Dim processedenum As IEnumerator
        Try
            lvResults.Items.Clear()

            ' Only the date part is passed, so the time of day held by the picker does not reach
            ' the query.
            salper.salarydate = dtpSalaryDate.Value.Date
            processedlist = salper.selectEmployeesProcessed()
            ' A Nothing result leaves the list empty without any message.
            If processedlist IsNot Nothing Then
                processedenum = processedlist.GetEnumerator()
                Do While processedenum.MoveNext
                    Dim processedsalary As LansaVex.payrollprocesssalary = CType(processedenum.Current, LansaVex.payrollprocesssalary)
                    ' The item text is column 0, and the sub-items become columns 1 to 6: employee
                    ' id, department name, take-home, amount paid, balance and employee bank id.
                    Dim processedlistitem As ListViewItem = New ListViewItem(processedsalary.employee.Name)
                    With processedlistitem.SubItems
                        .Add(processedsalary.employee.employeeid)
                        .Add(processedsalary.employee.Dept.name)
                        .Add(processedsalary.takehome)
                        .Add(processedsalary.salaryamountpaid)
                        .Add(processedsalary.salarybalance)
                        .Add(processedsalary.basicsalary.EmpBank.empbankid)
                    End With
                    lvResults.Items.Add(processedlistitem)
                Loop
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Employees")
        End Try
    End Sub

    ''' <summary>
    ''' Holds the name of the department last committed in cboDept and is compared with column 2.
    ''' CStr(0) makes it "0" until a department is chosen.
    ''' </summary>
    Private mydept As String = CStr(0)
    Private Sub loadDepts()
        Dim sticombos As New loadsticombos
        With sticombos
            .loaddepts(cboDept)
        End With
    End Sub
    Private Sub loadEmpBanks()
        Dim sticombos As New loadsticombos
        With sticombos
            .loadempbanks(cboEmpBank)
        End With
    End Sub
    ''' <summary>
    ''' Acts only in Cash mode. Checking the box checks every row whose BackColor is not red.
    ''' Unchecking it clears both the check and the selection on every row. Each Checked change
    ''' raises lvResults_ItemChecked, so the totals are recomputed row by row. Exceptions are
    ''' ignored.
    ''' </summary>
    Private Sub chkSelectAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectAll.CheckedChanged
        Try
            If accountItemName = "Cash" Then
                Dim i As Integer
                If chkSelectAll.Checked = True Then
                    Dim myitem As New ListViewItem
                    With lvResults
                        For i = 0 To .Items.Count - 1
                            If .Items(i).BackColor <> Color.Red Then
                                .Items(i).Checked = True
                            Else
                                .Items(i).Checked = False
                            End If

                        Next
                    End With
                ElseIf chkSelectAll.Checked = False Then
                    With lvResults
                        For i = 0 To .Items.Count - 1
                            .Items(i).Checked = False
                            .Items(i).Selected = False
                        Next
                    End With
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The list refreshes only when the calendar drop-down closes; btnEmployees gives a manual
    ''' reload.
    ''' </summary>
    Private Sub dtpSalaryDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpSalaryDate.CloseUp
        Call emplist()
    End Sub
    ''' <summary>
    ''' User object handed to every payment and petty cash expense this form records. It is built
    ''' once per form instance from myuserid.
    ''' </summary>
    Private auser As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Private totcashPay As Decimal
    Private pettycashPay As Decimal
    ''' <summary>
    ''' Bank taken from cboCashBank and passed to addpayrollpayment. It stays 0 unless a checking,
    ''' bank-type or savings source is chosen.
    ''' </summary>
    Private bankid As Short = 0
    ''' <summary>
    ''' Employee bank id from cboEmpBank, matched against column 6.
    ''' </summary>
    Private mybankid As Short = 0
    Private chequeNo As String
    Private AccountName As String = ""
    ''' <summary>
    ''' Mode switch read by most handlers. It stays empty until cboCashTransfer changes, so no Cash
    ''' or Checking Account branch runs before a source is picked.
    ''' </summary>
    Private accountItemName As String = ""
    ''' <summary>
    ''' The credit-side account fields are filled together from the account item selected in
    ''' cboCashTransfer and passed to every payment.
    ''' </summary>
    Private CrAccountID As Short = 0
    Private CrAccountItemID As Short = 0
    Private bnkAccountItem As Short = 0
    Private CraccType As String = ""
    ''' <summary>
    ''' Set in the Load handler from selectcurrency before any combo that filters by currency is
    ''' loaded.
    ''' </summary>
    Private CurrencyId As Integer
    Private Sub loadCashTransferFrom()
        Dim sticombos As New loadsticombos
        With sticombos

            .loadCurrentAssets(cboCashTransfer, CurrencyId)
        End With
    End Sub
    ''' <summary>
    ''' The currency must be read first because loadCashTransferFrom filters the source accounts by
    ''' CurrencyId.
    ''' </summary>
    Private Sub UIProcessPayments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim currency As New LansaVex.currency(0, "")
        Dim defaultClient As New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", #12:00:00 AM#, 0)
        currency = currency.selectcurrency()
        Me.CurrencyId = currency.currencyid
        Call loadDepts()
        Call loadEmpBanks()
        currentBalance()
        loadCashTransferFrom()

    End Sub

    ''' <summary>
    ''' Checks rows for the chosen department, then totals every checked row. In Cash mode it only
    ''' adds checks. In Checking Account mode a row stays checked only if both its bank and its
    ''' department match, and every other row is unchecked. In any other mode no check state
    ''' changes. Example: two checked rows with balances 1200.50 and 800 set txtChequeAmount to
    ''' "2,000.50".
    ''' </summary>
    Private Sub procByDept()
        Try
            Dim payprocess As New LansaVex.payrollprocesssalary()
            Dim totalnetpay As Decimal = 0
            Dim totalbalance As Decimal = 0
            Dim totalpaid As Decimal = 0

            If cboDept.Text.Length > 0 Then
                Dim lvi As New ListViewItem
                With payprocess
                    For ctr As Short = 0 To lvResults.Items.Count - 1
                        With lvResults
                            If accountItemName = "Cash" Then
                                ' In Cash mode, rows of other departments keep their current check
                                ' state. Only matching rows are checked.
                                If mydept = lvResults.Items(ctr).SubItems(2).Text Then
                                    ' Setting Checked raises lvResults_ItemChecked for this row,
                                    ' which recomputes the totals over every checked row.
                                    .Items(ctr).Checked = True
                                End If
                            End If
                            If accountItemName = "Checking Account" Then
                                ' The Short mybankid is compared with the cell text through
                                ' implicit conversion. A non-numeric cell throws, and the empty
                                ' Catch then ends the method before the totals are written.
                                If mybankid = lvResults.Items(ctr).SubItems(6).Text And mydept = lvResults.Items(ctr).SubItems(2).Text Then
                                    .Items(ctr).Checked = True
                                Else
                                    .Items(ctr).Checked = False

                                End If
                            End If


                        End With 'lvResults
                    Next
                End With
            End If
            ' Sums all checked rows, including rows checked earlier under another department, so
            ' the totals are not limited to mydept.
            For Each chkdItem As ListViewItem In lvResults.CheckedItems
                totalnetpay += chkdItem.SubItems(3).Text
                totalpaid += chkdItem.SubItems(4).Text
                totalbalance += chkdItem.SubItems(5).Text
            Next
            ' Decimal totals are written unformatted to the labels, while txtChequeAmount gets the
            ' grouped two-decimal form.
            lblTotalNetPay.Text = totalnetpay
            lblTotalBalance.Text = totalbalance
            totcashPay = totalbalance
            lblTotalPaid.Text = totalpaid
            Me.txtChequeAmount.Text = totalbalance.ToString("#,##0.00")

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' In Checking Account mode, checks every row whose column 6 equals mybankid and unchecks the
    ''' rest. The two matching branches together cover rows of any department. The totals come only
    ''' from the rows matched in this pass and are written last, after the ItemChecked events those
    ''' checks raise. If cboDept is empty no row is touched and all totals are set to 0.
    ''' </summary>
    Private Sub myBankSelection()
        Try
            Dim totalnetpay As Decimal = 0
            Dim totalbalance As Decimal = 0
            Dim totalpaid As Decimal = 0
            Dim payprocess As New LansaVex.payrollprocesssalary()

            If cboDept.Text.Length > 0 Then
                Dim lvi As New ListViewItem
                With payprocess
                    For ctr As Short = 0 To lvResults.Items.Count - 1
                        With lvResults
                            If accountItemName = "Checking Account" Then
                                If mybankid = lvResults.Items(ctr).SubItems(6).Text And mydept = lvResults.Items(ctr).SubItems(2).Text Then
                                    .Items(ctr).Checked = True
                                    totalnetpay += lvResults.Items(ctr).SubItems(3).Text 'salaryamountdue
                                    totalpaid += lvResults.Items(ctr).SubItems(4).Text 'salaryamountpaid
                                    totalbalance += lvResults.Items(ctr).SubItems(5).Text 'salarybalance
                                ElseIf mybankid = lvResults.Items(ctr).SubItems(6).Text And mydept <> lvResults.Items(ctr).SubItems(2).Text Then
                                    .Items(ctr).Checked = True
                                    totalnetpay += lvResults.Items(ctr).SubItems(3).Text 'salaryamountdue
                                    totalpaid += lvResults.Items(ctr).SubItems(4).Text 'salaryamountpaid
                                    totalbalance += lvResults.Items(ctr).SubItems(5).Text 'salarybalance
                                Else
                                    .Items(ctr).Checked = False

                                End If
                            End If

                        End With 'lvResults
                    Next
                End With
            End If
            lblTotalNetPay.Text = totalnetpay
            lblTotalBalance.Text = totalbalance
            totcashPay = totalbalance
            lblTotalPaid.Text = totalpaid
            Me.txtChequeAmount.Text = totalbalance.ToString("#,##0.00")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' mydept must be set before procByDept runs, since procByDept compares it with column 2.
    ''' </summary>
    Private Sub cboDept_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDept.SelectionChangeCommitted
        mydept = DirectCast(Me.cboDept.SelectedItem, LansaVex.dept).name
        Call procByDept()

    End Sub

    ''' <summary>
    ''' In Cash mode, refreshes cash in hand and asks for confirmation when the balance is not
    ''' positive. Answering No shows cboEmpBank and returns before grpSalaryDetails is enabled.
    ''' Every other path enables the details group and clears txtAmountPaid and its error mark.
    ''' </summary>
    Private Sub cboPayMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.accountItemName = "Cash" Then
            pnlCashInHand.Visible = True
            Dim accitm As New LansaVex.accountItem()
            accitm = accitm.selectcashbalance(Me.CurrencyId)
            Me.LblCashInHand.Text = accitm.AccountItemBalance

            ' The empty True branch means only a zero or negative balance reaches the prompt.
            If CDec(Me.LblCashInHand.Text) > 0 Then
            Else
                If MsgBox("No cash in hand recorded, continue process?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Salary Processing Confirmation") = MsgBoxResult.No Then
                    Me.cboEmpBank.Visible = True
                    Exit Sub
                End If


            End If
        End If
        Me.grpSalaryDetails.Enabled = True
        Me.ErrorProvider1.SetError(Me.txtAmountPaid, "")
        Me.txtAmountPaid.Text = ""

    End Sub

    ''' <summary>
    ''' Runs for every check change, including changes made by other methods, so totals are
    ''' recomputed here after each change.
    ''' </summary>
    Private Sub lvResults_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvResults.ItemChecked
        Try
            Dim lvi As New ListViewItem()
            Dim totnetpayd As Decimal = 0
            Dim totbalanced As Decimal = 0
            Dim totpaidd As Decimal = 0
            Dim i As Integer
            If accountItemName = "Checking Account" Then

                ' With more than one row checked and no employee bank chosen, every row is
                ' unchecked. Unchecking removes the row from CheckedItems, so index 0 is always
                ' the next checked row. The loop bound is fixed at the starting count. Each
                ' uncheck raises this handler again.
                If lvResults.CheckedItems.Count > 1 And Me.cboEmpBank.Text = "NONE" Then
                    MessageBox.Show("Please select Employee Bank", "Employee Bank", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    For i = 0 To lvResults.CheckedItems.Count - 1
                        lvResults.CheckedItems(0).Checked = False
                    Next
                    Exit Sub
                End If

            Else
                For i = 0 To lvResults.CheckedItems.Count - 1
                    lvResults.CheckedItems(0).Checked = True
                Next
            End If

            ' btnAdd is enabled by any checked row, and the zero-count test below disables it when
            ' nothing is checked.
            For Each chkdItems As ListViewItem In lvResults.CheckedItems
                With chkdItems
                    If chkdItems.Checked = True Then
                        totnetpayd += chkdItems.SubItems(3).Text
                        totpaidd += chkdItems.SubItems(4).Text
                        totbalanced += chkdItems.SubItems(5).Text
                        Me.btnAdd.Enabled = True
                    Else
                        Me.btnAdd.Enabled = False
                    End If
                End With

            Next

            If lvResults.CheckedItems.Count = 0 Then
                Me.btnAdd.Enabled = False
            End If

            lblTotalPaid.Text = totpaidd
            lblTotalBalance.Text = totbalanced
            totcashPay = totbalanced
            lblTotalNetPay.Text = totnetpayd
            Me.txtChequeAmount.Text = totbalanced.ToString("#,##0.00")
            ' In Cash mode the balance total must not exceed cash in hand. Example: cash 5000 with
            ' balances 3000 and 2500 gives 5500, so the message shows, the cheque panel opens and
            ' all rows are unchecked. The nested events raised by those unchecks recompute the
            ' totals.
            If accountItemName = "Cash" Then
                If CDec(Me.LblCashInHand.Text) < totbalanced Then
                    MsgBox("Not enough cash", MsgBoxStyle.Information, "Cash in hand")
                    Me.cboEmpBank.Visible = True
                    Me.pnlCheque.Visible = True
                    Me.pnlCashInHand.Visible = False
                    Me.pnlPettyCash.Visible = False
                    Me.txtChequeAmount.Text = Me.lblTotalBalance.Text
                    For i = 0 To lvResults.CheckedItems.Count - 1
                        lvResults.CheckedItems(0).Checked = False
                    Next
                    Exit Sub
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Posts one payment per checked row, reusing one payrollpayment object whose fields are
    ''' overwritten each time. The amount due and the amount paid both take the row's balance in
    ''' column 5, so each employee is paid the full outstanding balance. An exception propagates to
    ''' btnAdd_Click, and earlier rows are not undone here.
    ''' </summary>
    Private Sub Process()
        Dim payprocess As New LansaVex.payrollpayment
        Dim count As Integer = 0


        ' count indexes CheckedItems alongside the For Each, so one pass brings count up to the
        ' checked count and ends the Do loop.
        Do
            For Each chkdItems As ListViewItem In lvResults.CheckedItems
                With payprocess
                    .salarydate = dtpSalaryDate.Value.Date
                    .auser = auser
                    .employee = New LansaVex.employee(CInt(lvResults.CheckedItems(count).SubItems(1).Text))
                    .datepaid = dtpDatePaid.Value.Date
                    .salaryamountdue = CDec(lvResults.CheckedItems(count).SubItems(5).Text)
                    .salaryamountpaid = CDec(lvResults.CheckedItems(count).SubItems(5).Text)
                    .chequenumber = Me.txtChequeNumber.Text
                    .addpayrollpayment(bankid, CrAccountID, CrAccountItemID, CraccType, accountItemName)
                End With
                count += 1
            Next
        Loop Until count = lvResults.CheckedItems.Count


        Me.btnAdd.Enabled = False
        ' Reloading clears the checks, so paid rows cannot be posted twice from the same
        ' selection.
        emplist()

    End Sub
    ''' <summary>
    ''' Shows today's petty cash, or 0 when selectpettycash returns Nothing. Format "#,###.00" turns
    ''' 1234.5 into "1,234.50" and 0.5 into ".50".
    ''' </summary>
    Private Sub currentBalance()
        Dim dStart As New LansaVex.daystartamount(0, Now.Date)
        dStart = dStart.selectpettycash()
        If dStart IsNot Nothing Then
            Me.lblPettyCashBalance.Text = dStart.pettycashamount.ToString("#,###.00")
        Else
            Me.lblPettyCashBalance.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Records the balance total as a "cr" petty cash expense dated by dtpDatePaid, and refreshes
    ''' the balance on success. Starting worker lets its Tick clear the message after one interval.
    ''' </summary>
    Private Sub processPettyCash()
        Dim expense As New LansaVex.pettycashtransaction
        With expense
            .account = "cr"
            .transtype = "Salary Payment"
            .expenseamount = CDec(Me.lblTotalBalance.Text)
            .expensedate = Me.dtpDatePaid.Value.Date
            .expenseuser = auser
            If .addexpense = True Then
                lblMessage.Text = "Petty Cash Save Successful"
                currentBalance()
            Else
                lblMessage.Text = "Petty Cash Save Unsuccessful"

            End If
        End With
        worker.Start()
    End Sub
    Private Sub cashBalance()
        Dim AccItem As New LansaVex.accountItem
        AccItem = AccItem.selectcashbalance(Me.CurrencyId)
        LblCashInHand.Text = AccItem.AccountItemBalance
    End Sub
    ''' <summary>
    ''' CShort requires the employee bank id to fit in a Short, or the conversion throws.
    ''' </summary>
    Private Sub cboEmpBank_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEmpBank.SelectionChangeCommitted
        mybankid = CShort(DirectCast(Me.cboEmpBank.SelectedItem, LansaVex.empbank).empbankid)
        myBankSelection()

    End Sub
    ''' <summary>
    ''' Confirmation comes first. Checking Account mode then requires a cheque number, and at least
    ''' one row must be checked. Any exception from Process is shown and the list is reloaded.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If MsgBox("Please confirm payment processing", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Payment Processing Confirmation") = MsgBoxResult.Ok Then
            Try
                If accountItemName = "Checking Account" Then
                    If Me.txtChequeNumber.Text = "" Then
                        MsgBox("Please enter cheque number", MsgBoxStyle.Information, "Cheque Number")
                        Exit Sub
                    End If
                End If

                If lvResults.CheckedItems.Count() < 1 Then
                    MsgBox("Please select employee to process", MsgBoxStyle.Information, "Employee")
                    Exit Sub
                End If

                Call Process()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Payment Processing")
                emplist()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' In Checking Account mode, btnAdd is enabled only while a cheque number is present.
    ''' </summary>
    Private Sub txtChequeNumber_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If accountItemName = "Checking Account" Then
            If txtChequeNumber.TextLength > 0 Then
                Me.btnAdd.Enabled = True
                Me.grpSalaryDetails.Enabled = True
            Else
                Me.btnAdd.Enabled = False
            End If
        End If
    End Sub

    Private Sub btnEmployees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmployees.Click
        emplist()
    End Sub


    Private Sub lnkRecordCash_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs)
        addBankDeposit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Stops the timer on its first tick, so each start clears lblMessage once.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblMessage.Text = ""
        worker.Stop()
    End Sub

    Private Sub lnkRecPettyCash_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkRecPettyCash.LinkClicked
        UIDayStartAmount.ShowDialog()
    End Sub


    ''' <summary>
    ''' Clears the credit IDs, then reads every credit field from the selected account item. If bank
    ''' loading leaves cboCashBank without a selection, reading bankid throws and the empty Catch
    ''' skips the panel changes and the enabling of grpSalaryDetails.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            Me.CrAccountID = 0
            Me.CrAccountItemID = 0
            CraccType = DirectCast(Me.cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountType
            CrAccountID = DirectCast(Me.cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountId
            CrAccountItemID = DirectCast(Me.cboCashTransfer.SelectedItem, LansaVex.accountItem).AccountItemId
            accountItemName = DirectCast(Me.cboCashTransfer.SelectedItem, LansaVex.accountItem).AccountItemName
            AccountName = DirectCast(Me.cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountName
            Dim sticombos As New loadsticombos
            With sticombos

                ' Names are compared case-insensitively. Any account type containing "Bank"
                ' follows the checking path even when its item name differs.
                If accountItemName.ToLower = "Checking Account".ToLower Or CraccType.Contains("Bank") Then
                    .loadCheckingbanks(Me.cboCashBank, Me.CurrencyId, CrAccountID, CrAccountItemID)
                    ' bankid is whatever cboCashBank has selected right after loading.
                    Me.bankid = DirectCast(Me.cboCashBank.SelectedItem, LansaVex.bank).bankid
                    Me.pnlCheque.Visible = True
                    Me.pnlCashInHand.Visible = False
                    Me.pnlBank.Visible = True
                ElseIf accountItemName.ToLower = "Savings Account".ToLower Then
                    .loadSavingsbanks(Me.cboCashBank, Me.CurrencyId)
                    Me.bankid = DirectCast(Me.cboCashBank.SelectedItem, LansaVex.bank).bankid
                    Me.pnlCheque.Visible = True
                    Me.pnlCashInHand.Visible = False
                    Me.pnlBank.Visible = True
                ElseIf accountItemName.ToLower = "Cash".ToLower Then
                    Call cashBalance()
                    Me.pnlCashInHand.Visible = True
                    Me.pnlCheque.Visible = True
                    Me.pnlBank.Visible = False
                End If
            End With
            ' An empty item name falls back to the account name. This happens after the branches
            ' above, so only later handlers see the fallback value.
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If
            Me.grpSalaryDetails.Enabled = True

        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkProcessSalary_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkProcessSalary.LinkClicked
        UIProcessSalary.ShowDialog()
    End Sub
End Class
