' Runs the petty-cash expense screen: adding, editing, saving, updating and deleting transactions,
' paying a bill from petty cash, and topping up petty cash from another account. The caption of
' btnAdd acts as the mode. "&Add" opens the entry panel and becomes "&Save", and "&Edit" becomes
' "&Update". Save and Update call saveInfo or updateInfo, then reload the list and the petty-cash
' account combo. btnExit doubles as Cancel and calls cleaner to return to Add mode. Form fields
' such as transid, oldamount, CurrencyId, checkBankID and the CrAccount values are shared across
' handlers, so CurrencyId is set on load before any combo that takes it is filled.
Imports LansaVex
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports BrightIdeasSoftware

Partial Public Class frmotherexpenses
    Inherits System.Windows.Forms.Form

#Region "Declaration"

#End Region

#Region "Delete information"
    ''' <summary>
    ''' Builds a pettycashtransaction from the selected transaction id (transid) and the amount
    ''' captured in btnDelete_Click (oldamount), then asks it to delete itself. A return of 0 is
    ''' reported as failure. In either case the form goes back to Add mode with the list refreshed
    ''' and re-enabled. Any exception only sets the failure message and does not reach the caller.
    ''' </summary>
    Private Sub deleteInfo()

        Dim de As employee
        Try

            ' An empty recipient, or the literal text ",  ", gets a default employee. Otherwise an
            ' employee is built from the selected item's employeeid, and that cast throws if
            ' nothing is selected.
            If cboRecipient.Text = "" Or cboRecipient.Text = ",  " Then
                de = New employee
            Else
                de = New employee(CType(cboRecipient.SelectedItem, employee).employeeid)
            End If

            Dim pcte As New pettycashtransaction(0)
            pcte.pettycashtransid = transid
            pcte.oldamount = oldamount
            pcte.expensedate = dtpDate.Value.Date
            pcte.recipient = de
            ' Only an empty charge is attached as the description. The fields filled in are id,
            ' old amount, date and recipient.
            pcte.myexpensedescription = New charge
            If pcte.deletepettycashtransaction = 0 Then
                lblSaveResults.Text = "Delete Unsuccessful"
            Else
                lblSaveResults.Text = "Delete Successful"
            End If

            lvAccountsCur.Enabled = True
            fill_Listview()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False

            ' Refreshes the petty-cash account combo for the current CurrencyId after the change.
            PettyCashAccounts()
        Catch ex As Exception
            lblSaveResults.Text = "Delete Unsuccessful"
        End Try


    End Sub
#End Region

#Region "Cleaner"
    ''' <summary>
    ''' Resets the entry panel: it reloads the car number, driver, expense charge and shipping line
    ''' combos, clears the text boxes and container list, hides the car and customer panels, and
    ''' zeroes transid, omid and ohid.
    ''' </summary>
    Private Sub cleaner()
        Dim c As New loadsticombos
        rbStaff.Checked = True
        ' This loads every DB car number, whereas the load handler fills the same combo with
        ' outside car numbers only.
        c.loadAllDBCarNumbers(CboCarNumber)
        c.loadDriverEmployees(cboDriver)
        c.loadExpenseCharges(cboExpDescription, CurrencyId)
        txtAmount.Text = ""
        txtHouseBL.Text = ""
        txtVoucherNo.Text = ""
        txtPettycashDescription.Text = ""

        rbAgent.Checked = False
        rbShippingLine.Checked = False
        c.myshippinglines(cboVendor, myuserid)
        loadshippinglines()
        fill_Listview()
        transid = 0
        omid = 0
        ohid = 0
        txtBLNo.Text = ""
        pnlCarNumbers.Visible = False
        pnlCustomerAccount.Visible = False
        lvContainers.Items.Clear()

    End Sub
#End Region

#Region " Paybill"

    ''' <summary>
    ''' Pays the bill identified by billid from petty cash, capping the payment at the amount shown
    ''' in lblOldAmountDue. Example: typing 500 when 320 is due pays 320, and typing 200 pays 200.
    ''' Bank and cheque values are forced to 0 and empty. On success the bill list is cleared and
    ''' its panel hidden.
    ''' </summary>
    Private Sub paybill()
        Dim bp As New billpayment(), B As New bill(billid)
        bp.userdetail = auser
        If CDec(txtAmount.Text) > CDec(lblOldAmountDue.Text) Then
            bp.amountpaid = CDec(lblOldAmountDue.Text)
        Else
            bp.amountpaid = CDec(txtAmount.Text.Trim)
        End If


        bp.billamountdue = CDec(lblOldAmountDue.Text)
        bp.datepaid = dtpDate.Value.Date
        bp.mybill = B
        bp.paymentmode = "Petty Cash"
        bankid = 0
        chequeNo = ""
        ' Val of the empty chequeNo is 0, so a cheque number of 0 is passed.
        If bp.addbillpayment(CInt(Val(chequeNo)), bankid, billid) Then
            lvBills.Items.Clear()
            pnlBill.Visible = False
        End If
    End Sub
#End Region

#Region "Save details"
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Once the day is marked closed, nothing can be added or changed.
        If dayClosed Then
            MsgBox("Day Closed", MsgBoxStyle.Exclamation, "Day Closed")
            Exit Sub
        End If
        ' Resolves vendorid and vendortype ("s" for a shipping line, "a" for an agent) from
        ' cboVendor. If the cast fails, the exception is swallowed and the previous vendorid and
        ' vendortype stay in place.
        Try
            If cboVendor.Text <> "" Then
                If rbShippingLine.Checked Then
                    vendorid = CType(cboVendor.SelectedItem, shippingline).shippinglineid
                    vendortype = "s"
                Else
                    vendorid = CType(cboVendor.SelectedItem, shippingagent).shippingagentid
                    vendortype = "a"
                End If
            End If
        Catch ex As Exception

        End Try


        Try
            ' The button caption selects the step, and each step rewrites the caption to move to
            ' the next mode.
            Select Case btnAdd.Text
                Case Is = "&Add"
                    cboExpDescription.Enabled = True
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Save"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvAccountsCur.Enabled = False
                    DeleteContainerFlag = False
                    lblSaveResults.Text = ""

                    pnlTransferFrom.Visible = False

                Case Is = "&Edit"
                    DeleteContainerFlag = True

                    ' Captures the amount before editing starts, with an empty box counting as 0.
                    oldamount = CDec(IIf(txtAmount.Text = "", 0, txtAmount.Text))
                    cboExpDescription.Enabled = False
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Update"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvAccountsCur.Enabled = False


                    ' The car number panel appears when the customer account mentions transport or
                    ' driver, or when the expense description mentions transport. For example,
                    ' "Transport Charges" shows it.
                    If customerAcc.ToLower.Contains("transport") Or customerAcc.ToLower.Contains("driver") Or cboExpDescription.Text.ToLower.Contains("transport") Then
                        pnlCarNumbers.Visible = True
                    Else
                        pnlCarNumbers.Visible = False
                    End If

                Case Is = "&Update"
                    DeleteContainerFlag = False

                    ' An empty vendor is rejected only while the customer account panel is
                    ' visible.
                    If cboVendor.Text = "" And pnlCustomerAccount.Visible Then
                        MsgBox("Please select shippingagent")
                        Exit Sub
                    End If
                    updateInfo()
                    PettyCashAccounts()
                    lvAccountsCur.Enabled = True
                Case Is = "&Save"
                    NewBillofLading = ""

                    ' A house BL number requires the agent or shipping-line option. When the car
                    ' panel is visible with no checked container and no typed container number,
                    ' the user must confirm saving without containers.
                    If txtHouseBL.TextLength > 0 And Not rbAgent.Checked And Not rbShippingLine.Checked Then
                        lblSaveResults.Text = "Please select shippingagent"
                        Exit Sub
                    ElseIf pnlCarNumbers.Visible And lvContainers.CheckedItems.Count = 0 And txtContainerNumber.TextLength = 0 Then
                        If MsgBox("Do you want to save without containers?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "No Containers Selected") = MsgBoxResult.No Then
                            Exit Sub
                        End If
                    End If
                    saveInfo()
                    fill_Listview()

                    PettyCashAccounts()
                    lvAccountsCur.Enabled = True
                    btnDelete.Enabled = False
            End Select


        Catch

        End Try


    End Sub
#End Region

#Region "Timer"
    ''' <summary>
    ''' Clears both status labels once and then stops itself. btnDelete_Click starts it after each
    ''' deletion, so the result message does not stay on screen.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        Me.worker.Stop()
    End Sub
#End Region

#Region "Exit"
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            ' The caption "E&xit" closes the form. Any other caption means Cancel, which discards
            ' the current entry and returns to Add mode.
            Select Case btnExit.Text = "E&xit"
                Case True

                    Me.Close()

                Case False

                    cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    lvAccountsCur.Enabled = True
                    DeleteContainerFlag = False
                    btnDelete.Enabled = False
            End Select
        Catch
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Try
                ' A non-numeric amount throws here and is swallowed, so deleteInfo does not run.
                oldamount = CDec(txtAmount.Text)
                deleteInfo()
                Me.worker.Start()
            Catch
            End Try
        End If
    End Sub
#End Region

    Private Sub PettyCashAccounts()
        Dim c As New loadsticombos
        c.loadPettyCashAccounts(cboPettyCashAccounts, CurrencyId)
    End Sub
    ''' <summary>
    ''' Picks the working date from the last petty-cash day (da) and the last float day (da1). If
    ''' da1 is before the picker date, da2 becomes da1 and the picker is left alone. Otherwise da2
    ''' is the later of da and da1. If the picker date is before da1, da2 becomes the picker date
    ''' and the picker is kept. In the remaining case each final branch sets the picker to da2.
    ''' Example: the picker shows today, da1 is today and da is yesterday, so da2 is today and the
    ''' picker stays on today.
    ''' </summary>
    Private Sub selectLastDay()
        Try
            Dim d As New daystartamount
            da = d.selectpettycashLastDay(CurrencyId).pettycashday
            da1 = d.selectLastFloat.pettycashday
            If da1 < dtpDate.Value.Date Then
                da2 = da1
                Exit Sub
            End If


            If da < da1 Then
                da2 = da1
            Else
                da2 = da
            End If
            If dtpDate.Value.Date < da1 Then
                da2 = dtpDate.Value.Date

                Exit Sub
            End If
            If da2 = todayDate Then
                dtpDate.Value = todayDate
            ElseIf da2 < todayDate Then
                dtpDate.Value = da2
            ElseIf da2 > todayDate Then
                dtpDate.Value = da2
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Hides delete and the balance link for users who are not accounting authorizers, and shows
    ''' the add-expense button according to ChartOfAccounts. todayDate is recorded before
    ''' selectLastDay can move the picker.
    ''' </summary>
    Private Sub Addotherexpenses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not AccountingAuthorizer Then
            btnDelete.Visible = False
            lnkBalance.Visible = False
        End If
        If ChartOfAccounts Then
            btnAddExpenses.Visible = True
        Else
            btnAddExpenses.Visible = False
        End If
        todayDate = dtpDate.Value.Date
        Try

            loadcurrencies()
            ' The currency is resolved first because the expense charge, petty-cash account and
            ' transfer combos are all filtered by CurrencyId.
            Dim cr As New currency(0)
            cr = cr.selectcurrency()
            CurrencyId = cr.currencyid
            cboCurrency.Text = cr.currencyname
            cb.LoadAllEmployees(cboRecipient)
            chkbxCompanytruck.Checked = False
            cb.loadOutSideCarNumbers(CboCarNumber)
            cb.loadDestinationSale(cboOrigin)
            cb.loadDestinationSale(cboDestination)
            cb.loadclients(cboTransClient)
            cb.loadDestinationSale(cboYardDestination)
            selectLastDay()
            PettyCashAccounts()
            fill_Listview()
            ' A non-empty destN pre-fills the transport fields from TransRef, vehNumber, origN and
            ' destN and shows the car number panel. The expense charges load the same way in both
            ' branches.
            If destN.Length = 0 Then
                cb.loadExpenseCharges(cboExpDescription, CurrencyId)
            Else
                pnlCarNumbers.Visible = True

                Me.txtBLNo.Text = TransRef
                Me.CboCarNumber.Text = vehNumber
                Me.cboOrigin.Text = origN
                Me.cboDestination.Text = destN

                cb.loadExpenseCharges(cboExpDescription, CurrencyId)
            End If
            cb.loadDestinationSale(cboYardDestination)
            loadTransferFrom()

            ' A sea-freight company default hides the airline option, and an air-freight default
            ' hides the shipping-line option.
            If companyDefault = "SEA FREIGHT" Then
                rbAirline.Visible = False
            ElseIf companyDefault = "AIR FREIGHT" Then
                rbShippingLine.Visible = False
            End If
            Try

                cb.loadDriverEmployees(cboDriver)
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Puts the voucher warning on txtBLNo, not on txtVoucherNo.
    ''' </summary>
    Private Sub VoucherCheck()
        ErrorProvider1.SetError(Me.txtBLNo, "Is Voucher No. Correct?")
    End Sub


    Private Sub loadTransferFrom()
        Dim c As New loadsticombos
        c.loadCurrentAssetsAndEquityAccount(cboCashTransfer, CurrencyId)

    End Sub

    ''' <summary>
    ''' Builds a bank transaction from the amount, the bank checkBankID (0 when no bank applies) and
    ''' the picker date. It posts the transaction using the credit account values set by
    ''' cboCashTransfer_SelectedIndexChanged. Any exception, including a non-numeric amount, shows a
    ''' prompt and opens the bank deposit dialog.
    ''' </summary>
    Private Sub increasePettyCash()
        Try
            Dim bktr As New banktransactions(0, CDec(txtAmount.Text), New bank(checkBankID), dtpDate.Value.Date)
            If bktr.IncreasePettyCash(myuserid, CrAccountID, CrAccountItemID, CraccType, CrAccountName) = True Then
                PettyCashAccounts()
            End If
        Catch ex As Exception
            MsgBox("Please increse petty cash balance")
            addBankDeposit.ShowDialog()
        End Try

    End Sub
    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged

        Try
            ' Does nothing until a non-zero amount has been entered.
            If CDbl(txtAmount.Text) = 0 Or txtAmount.Text = "" Then Exit Sub
            If MsgBox("Is the amount correct?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirm Amount") = MsgBoxResult.No Then
                Exit Sub
            End If
            ' The ids are zeroed before reading the selected accountItem, so a failed cast leaves
            ' them at 0 instead of holding the previous transfer's values.
            CrAccountID = 0
            CrAccountItemID = 0

            CraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            AccountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName

            Dim l As New loadsticombos
            ' Routes by account. Checking or bank accounts load the checking banks for this
            ' account. "Savings Account" loads the savings banks. "Cash" shows the cash-in-hand
            ' panel with its balance. Anything else clears the bank combo and sets checkBankID to
            ' 0. When a bank list is loaded but nothing is selected, the transfer stops before
            ' posting.
            If AccountItemName.ToUpper.Contains("CHECKING") Or AccountItemName.ToLower.Contains("bank") Or AccountName.ToLower.Contains("bank") Then

                l.loadCheckingbanks(cboCashBank, CurrencyId, CrAccountID, CrAccountItemID)
                If cboCashBank.SelectedItem Is Nothing Then
                    MsgBox("No bank found for the selected account", MsgBoxStyle.Exclamation, "Transfer Not Made")
                    Exit Sub
                End If
                checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False


            ElseIf AccountItemName.ToUpper = "Savings Account".ToUpper Then
                l.loadSavingsbanks(cboCashBank, CurrencyId)
                If cboCashBank.SelectedItem Is Nothing Then
                    MsgBox("No bank found for the selected account", MsgBoxStyle.Exclamation, "Transfer Not Made")
                    Exit Sub
                End If
                checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToLower = ("Cash").ToLower Then

                cashBalance()
                pnlCashInHand.Visible = True
                pnlCheque.Visible = False
            Else
                cboCashBank.DataSource = Nothing

                cboCashBank.Items.Clear()

                cboCashBank.Enabled = False
                checkBankID = 0
            End If

            ' The item name is used as the credit account name, falling back to the account name
            ' when the item name is empty.
            If AccountItemName.Length > 0 Then
                CrAccountName = AccountItemName
            Else
                CrAccountName = AccountName
            End If
            ' This condition is true for every item name except "Checking Account"
            ' (case-insensitive), so only that item skips posting here.
            If AccountItemName.ToUpper <> "Checking Account".ToUpper Or AccountItemName.ToUpper = "Savings Account".ToUpper Then

                Call increasePettyCash()
            End If

        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Sets or clears an ErrorProvider mark on each required field. Setting an empty message
    ''' removes the icon. Nothing here blocks a save.
    ''' </summary>
    Private Sub myerrors()
        If txtBLNo.Text = "" Then
            ErrorProvider1.SetError(Me.txtBLNo, "Please enter BL No.")
        Else
            ErrorProvider1.SetError(Me.txtBLNo, "")
        End If


        If txtAmount.Text = "" Then
            ErrorProvider1.SetError(Me.txtAmount, "Please enter amount")
        Else
            ErrorProvider1.SetError(Me.txtAmount, "")
        End If

        If cboExpDescription.Text = "" Then
            ErrorProvider1.SetError(Me.cboExpDescription, "Please select expense")
        Else
            ErrorProvider1.SetError(Me.cboExpDescription, "")
        End If
        If cboDriver.Text = "" Then
            ErrorProvider1.SetError(Me.cboDriver, "Please select Driver")
        Else
            ErrorProvider1.SetError(Me.cboDriver, "")
        End If
        If CboCarNumber.Text = "" Then
            ErrorProvider1.SetError(Me.CboCarNumber, "Please select or enter car number")
        Else
            ErrorProvider1.SetError(Me.CboCarNumber, "")
        End If

        If cboRecipient.Text = "" Then
            ErrorProvider1.SetError(Me.cboRecipient, "Please select recipient")
        Else
            ErrorProvider1.SetError(Me.cboRecipient, "")
        End If
        If cboDestination.Text = "" Then
            ErrorProvider1.SetError(Me.cboDestination, "Please select Destination")
        Else
            ErrorProvider1.SetError(Me.cboDestination, "")
        End If
    End Sub
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvAccountsCur.KeyUp
        ' Arrow keys reload the selection through lvResults_Click. The Delete key goes through
        ' btnDelete, so the confirmation prompt still applies.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then lvResults_Click(sender, e)
        If e.KeyCode = Keys.Delete Then btnDelete.PerformClick()
    End Sub

#Region "AddExpCharges"
    Private Sub btnAddExpenses_Click(sender As Object, e As EventArgs) Handles btnAddExpenses.Click

        Dim ad As New UIAddcharges
        ' After the dialog closes and is disposed, the expense charges are reloaded so that newly
        ' added charges appear in the combo.
        ad.ShowDialog()
        ad.Dispose()
        Dim c As New loadsticombos
        If destN.Length > 0 Then
            c.loadExpenseCharges(cboExpDescription, CurrencyId)
        Else
            c.loadExpenseCharges(cboExpDescription, CurrencyId)
        End If
    End Sub

#End Region

End Class
