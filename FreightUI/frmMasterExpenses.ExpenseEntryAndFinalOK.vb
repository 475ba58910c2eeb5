' Records a vendor's expense invoice against one ocean master and posts it with its charge lines.
' Loading fills the vendor, charge, currency, recipient and payment-source combos. The first Add
' saves an empty header and keeps its id in lblInvoiceID. Each Save appends a charge row to
' lvResults, and the total is recomputed from those rows. Final OK edits the header with the debit
' and credit account fields, then writes one detail per row. Button captions act as mode flags,
' and new_invoice, chrgID, the Dr* fields, ohid and clid are form-level state that these handlers
' set and read.
Imports LansaVex
Imports System.Math

Partial Public Class frmMasterExpenses
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The designer sets the caption after ControlBox = False; Mono had sized the window for no caption and keeps that
    ''' size, so the caption covered the bottom strip. The client size is set again once the caption exists.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        ' Reassigning ClientSize to its own value makes the form work out its outer size again
        ' from the present border and caption; it is done only while no window handle exists.
        If Not IsHandleCreated Then Me.ClientSize = Me.ClientSize
    End Sub

    ''' <summary>
    ''' Any exception here is swallowed, so a failing combo load leaves the form open with whatever
    ''' was filled before the failure.
    ''' </summary>
    Private Sub MasterExpenses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dCur As New currency(0, "")

            loadcharges()
            ' A non-empty chargeName selects the shipping-line radio, whose CheckedChanged handler
            ' loads the vendors. It then presses Add, which stops with a message if no invoice
            ' number has been typed yet.
            If chargeName.Length > 0 Then
                cboChargeDescription.Text = chargeName
            End If
            If chargeName <> "" Then
                cboChargeDescription.Text = chargeName
                rbShippingLine.Checked = True
                chkbxCustomerPayment.Checked = True
                btnAdd.PerformClick()
            End If

            loadRecipients()
            ' The local currency starts at a rate of 1; excRate is later passed to both the header
            ' edit and each detail add.
            excRate = 1
            ' selectcurrency returns the currency record whose name becomes locCurr, shown on the
            ' rate and total labels.
            dCur = dCur.selectcurrency
            locCurr = dCur.currencyname

            cboCurrency.Text = dCur.currencyname
            lblCurr1.Text = locCurr
            lblFinalCurr.Text = locCurr
            lblExchangeRate.Text = excRate


            ' loadcurrencies refills cboCurrency, so its Text is set again afterwards to keep the
            ' local currency shown.
            loadcurrencies()
            cboCurrency.Text = locCurr
            loadTransferFrom()

            ' When the form opens for a preset charge, the payment source defaults to this account
            ' so Final OK's non-empty check passes.
            If chargeName <> "" Then
                cboCashTransfer.Text = "Assets : Current Assets : Undeposited Funds"
            End If
            ' Only the radio matching companyDefault stays visible; any other value leaves both
            ' shown.
            If companyDefault = "SEA FREIGHT" Then
                rbAirline.Visible = False
            ElseIf companyDefault = "AIR FREIGHT" Then
                rbShippingLine.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadTransferFrom()
        Dim ld As New loadsticombos()
        ' The transfer-from accounts are filtered by curID, so curID must be set before this runs.
        ld.loadTransferFromAccount(cboCashTransfer, curID)
    End Sub

    Private Sub loadRecipients()

        Dim ld As New loadsticombos()
        ld.loademployees(cboRecipient)
    End Sub

    Private Sub lblMasterId_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMasterId.TextChanged
        Try
            ' The caption shows MasterBL, not the label text, so MasterBL must already be set when
            ' lblMasterId changes.
            Me.Text = "Master Expenses- [ " & MasterBL & " ]"
            txtInvoiceNumber.Enabled = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Works in two stages: on the first click for an invoice it saves the header, then its caption
    ''' decides whether it opens the charge panel or saves a row.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            Dim s As String
            Dim vend As Object
            lvResults.Enabled = False
            ' lvResults was disabled just above and stays disabled when the invoice number is
            ' missing.
            If txtInvoiceNumber.Text = "" Then
                MsgBox("Please enter invoice number", vbOKOnly, "Invoice Number")

                Exit Sub
            End If
            ' The header is created only once per invoice; new_invoice goes back to True on cancel
            ' and on Final OK.
            If new_invoice = True Then
                btnExit.Text = "&Cancel Expense"
                cboVendor.Enabled = False
                Try
                    ' The vendor is rebuilt from the selected item's id alone, and its kind is
                    ' recorded as "s" for shipping line or "a" for agent.
                    If rbShippingLine.Checked = True Then
                        vend = New shippingline(CType(cboVendor.SelectedItem, shippingline).shippinglineid, "", "", "", "", "", "", "", "", "", Nothing, 12, 0)
                        s = "s"
                    Else
                        vend = New shippingagent(CType(cboVendor.SelectedItem, shippingagent).shippingagentid, "", "", "", "", "", "", "", "")
                        s = "a"
                    End If
                Catch ex As Exception
                    ' If no vendor is selected or the item is of the other type, the cast throws
                    ' and the header falls back to agent id 1.
                    vend = New shippingagent(1, "", "", "", "", "", "", "", "")
                    s = "a"
                End Try

                Dim ce As New masterexpenses(0, 0, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", 0, Nothing)
                Dim omr As New OceanMaster(omid, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                With ce
                    .vendor = vend
                    .vendortype = s
                    .oceanmaster = omr
                    .user = auser
                    .masterinvoicenumber = txtInvoiceNumber.Text.ToUpper
                    ce = .addmasterexpenses
                    ' A Nothing result ends the handler before new_invoice is cleared, so the next
                    ' click tries to create the header again.
                    If ce Is Nothing Then
                        Exit Sub
                    End If
                End With
                ' lblInvoiceID carries the saved header id that Final OK, Cancel Expense and
                ' loadexpensedetails read back.
                lblInvoiceID.Text = ce.masterexpenseid
                new_invoice = False
                btnFinalOK.Enabled = True
            End If
        Catch ex As Exception

        End Try

        ' Runs even when header creation threw, because the inner catch swallows the error; the
        ' caption switches between "&Add" and "&Save" as the mode.
        Select Case btnAdd.Text
            Case "&Add"
                pnlCharges.Enabled = True
                btnAdd.Text = "&Save"
                cboChargeDescription.Enabled = True
                cboChargeDescription.Focus()
                btnDelete.Text = "&Cancel"
                btnDelete.Enabled = True
                lvResults.Enabled = False
            Case "&Save"
                btnFinalOK.Enabled = True

                If txtAmount.Text = "" Then
                    MsgBox("Please enter charge amount", vbOKOnly, "Charge Amount")
                    Exit Sub

                End If
                ' Copying the text boxes into the numeric fields converts them implicitly, so
                ' non-numeric quantity or rate text throws here.
                tAmount = txtAmount.Text
                tQty = txtQty.Text
                tRate = txtChargeRate.Text
                addInvoiceDetails()
                pnlCharges.Enabled = False
                btnAdd.Text = "&Add"
                lvResults.Enabled = True
                txtAmount.Text = ""
        End Select

    End Sub
    ''' <summary>
    ''' Builds a row with the same six columns as addInvoiceDetails, then recomputes the total from
    ''' the rows already in lvResults.
    ''' </summary>
    Private Sub updatedetail()
        Dim Lvalue As New ListViewItem(cboChargeDescription.Text)
        With Lvalue.SubItems
            .Add(txtAmount.Text)
            .Add(omid)
            .Add(chrgID)
            .Add(txtQty.Text)
            .Add(txtChargeRate.Text)
        End With
        calc_total_amount()


    End Sub
    Private Sub calc_total_amount()
        Dim iTotCount As Integer = 1
        ' This local shadows the form-level tAmount, so the total never changes that field.
        Dim tAmount As Decimal = 0

        For Each lvData As ListViewItem In lvResults.Items
            ' Column 1 holds each row's amount; rows of 120.50 and 79.50 give 200.00, an empty
            ' list gives 0, and non-numeric text makes CDec throw.
            tAmount += CDec(lvData.SubItems(1).Text)
        Next
        txtTotalInvoiceAmount.Text = tAmount
    End Sub
    Private Sub addInvoiceDetails()
        ' Column layout relied on by Final OK: 0 charge name, 1 amount, 2 master id, 3 charge id,
        ' 4 quantity, 5 rate.
        Dim Lvalue As New ListViewItem(cboChargeDescription.Text)
        With Lvalue.SubItems
            .Add(txtAmount.Text)
            .Add(omid)
            .Add(chrgID)
            .Add(txtQty.Text)
            .Add(txtChargeRate.Text)
        End With
        lvResults.Items.Add(Lvalue)
        calc_total_amount()
    End Sub
    Private Sub loadexpensedetails()
        ' Selects the saved detail rows for the header id in lblInvoiceID and rebuilds list rows
        ' with only the name, amount, master id and charge id columns.
        Dim me1 As New masterexpensesdetail(0, 0, New masterexpenses(lblInvoiceID.Text, 0, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", 0, Nothing), Nothing, Nothing, "", Nothing)
        Dim Mlist As ArrayList = me1.selectmasterexpensesdetail()
        For Each meadd As masterexpensesdetail In Mlist
            With meadd
                Dim lvValue As New ListViewItem(.mycharge.chargename)
                With lvValue.SubItems
                    .Add(meadd.masterchargeamount)
                    .Add(meadd.invoice.oceanmaster.oceanmasterid)
                    .Add(meadd.mycharge.chargeid)

                End With

                lvResults.Items.Add(lvValue)
            End With

        Next
        calc_total_amount()
        btnFinalOK.Enabled = True
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' The button caption is the mode: "&Cancel" closes the charge panel, and "&Delete" is
            ' set by clicking a row.
            If btnDelete.Text = "&Cancel" Then

                pnlCharges.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"

            ElseIf btnDelete.Text = "&Delete" Then
                ' Removes the first selected row; with none selected, SelectedItems(0) throws and
                ' the catch leaves the list and total unchanged.
                lvResults.SelectedItems(0).Remove()
                calc_total_amount()
                btnAdd.Text = "&Add"
                pnlCharges.Enabled = False
                btnDelete.Text = "&Cancel"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            ' "&Cancel Expense" is set only after a header was saved. This branch clears the form,
            ' re-arms new_invoice and deletes that header by the id in lblInvoiceID.
            If btnExit.Text = "&Cancel Expense" Then
                btnExit.Text = "E&xit"
                cboVendor.Enabled = True
                pnlCharges.Enabled = False
                lvResults.Items.Clear()
                txtTotalInvoiceAmount.Text = ""
                btnAdd.Enabled = False
                pnlMain.Enabled = False
                txtInvoiceNumber.Text = ""
                btnFinalOK.Enabled = False
                new_invoice = True
                Dim ca As New masterexpenses(lblInvoiceID.Text, 0, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", 0, Nothing)
                ' The form is reset before the delete, and both outcomes end the handler, so the
                ' screen is cleared whether or not the delete returns 1.
                If ca.deletemasterexpenses = 1 Then

                Else
                    Exit Sub
                End If
            Else
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnFinalOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalOK.Click
        Try
            ' Without the customer-payment tick, the house id is zeroed so neither the header edit
            ' nor the details are tied to a house record.
            If chkbxCustomerPayment.Checked = False Then
                ohid = 0
            End If
            ' new_invoice is set before validation, so even a rejected Final OK makes the next Add
            ' create a fresh header.
            new_invoice = True

            ' Or evaluates both sides; an empty total or an empty payment source blocks posting.
            If txtTotalInvoiceAmount.Text = "" Or cboCashTransfer.Text = "" Then
                MsgBox("Please enter invoice details - Check Payment Source", vbOKOnly, "Details Needed")
                Exit Sub
            End If
            Dim me1 As New masterexpensesdetail(0, 0, Nothing, Nothing, Nothing, "", Nothing)
            Dim mex As New masterexpenses(0, 0, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", 0, Nothing)
            Dim cl As New client(clid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            Try
                If cboCashBank.Text.Length > 0 Then
                    ' A failed cast is swallowed and bnkid keeps its previous value.
                    bnkid = CType(cboCashBank.SelectedItem, bank).bankid
                End If
            Catch ex As Exception

            End Try

            With mex
                .masterinvoicedate = dtpInvoiceDate.Value
                .masterinvoicenumber = txtInvoiceNumber.Text.ToUpper.Trim
                .masterinvoiceamount = CDec(txtTotalInvoiceAmount.Text.Trim)

                .notes = txtNotes.Text.ToUpper
                ' The header edited here is the one saved by btnAdd, found by the id in
                ' lblInvoiceID.
                .masterexpenseid = lblInvoiceID.Text
                .chequenumber = txtChequeNo.Text
                .paymode = CrAccountName

                .client = cl

                .user = auser

                ' The debit fields come from the last charge selection and the credit fields from
                ' elsewhere on the form. Details are written only when the edit returns True.
                If .editmasterexpenses(ohid, DrAccountID, DrAccountItemID, DraccType, DrAccountName, CrAccountID, CrAccountItemID, CrAccountName, CraccType, checkBankID, BillofLading, flagQtyCharge, excRate, curID) = True Then
                    ' With no rows, iLen is -1 and the loop does not run.
                    Dim iLen As Int16 = lvResults.Items.Count - 1
                    For i As Int16 = 0 To iLen
                        ' One detail object is reused, and every field is overwritten before each
                        ' addmasterexpensesdetail call.
                        With me1
                            .invoice = mex
                            .masterchargeamount = lvResults.Items(i).SubItems(1).Text
                            ' The charge is rebuilt from column 3's id and column 0's name, with
                            ' columns 5 and 4 (rate, then quantity) passed in that order to the
                            ' inventory constructor.
                            .mycharge = New charge(CInt(lvResults.Items(i).SubItems(3).Text), lvResults.Items(i).SubItems(0).Text, "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", New inventory(0, CDec(lvResults.Items(i).SubItems(5).Text), CDec(lvResults.Items(i).SubItems(4).Text), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, System.DateTime.MinValue, 0, 0), 0, Nothing, "", False, Nothing)
                            .ExpenseDate = dtpInvoiceDate.Value.Date
                            .Description = txtExpenseDescription.Text

                            ' A blank recipient falls back to employee id 1.
                            If cboRecipient.Text = "" Then
                                .Recipient = New employee(1, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                            Else
                                .Recipient = New employee(CType(cboRecipient.SelectedItem, employee).employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                            End If
                            .addmasterexpensesdetail(ohid, auser.userid, dtpInvoiceDate.Value, BillofLading, txtInvoiceNumber.Text.ToUpper.Trim, flagQtyCharge, excRate)
                        End With
                    Next


                    ' Answering Yes clears the form for a new invoice with the same vendor kind
                    ' and reloads the charge list; answering No closes the form.
                    If MsgBox("Do you want to save another?", vbYesNo, "Save more") = vbYes Then
                        txtInvoiceNumber.Text = ""
                        txtChequeNo.Text = ""
                        txtInvoiceNumber.Enabled = True
                        lvResults.Items.Clear()
                        cboVendor.Enabled = True
                        btnAdd.Enabled = False
                        btnExit.Text = "E&xit"
                        loadcharges()
                        btnFinalOK.Enabled = False
                        If lvResults.Items.Count > 1 Then
                            tAmount = 0
                            tQty = 0
                            tRate = 0
                        End If
                    Else
                        Me.Close()
                    End If

                End If
            End With
        Catch ex As Exception

        End Try
    End Sub


    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        ' Selecting a row switches the delete button to "&Delete" and shows that row's name and
        ' amount for reference.
        btnDelete.Text = "&Delete"
        btnAdd.Text = "&Add"
        Dim lvData As ListViewItem
        lvData = lvResults.SelectedItems(0)
        cboChargeDescription.Text = lvData.SubItems(0).Text
        txtAmount.Text = lvData.SubItems(1).Text
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        ' Delete routes to the delete handler. Up and Down reload the fields, because KeyUp fires
        ' after the selection has already moved.
        If e.KeyCode = Keys.Delete Then
            btnDelete_Click(sender, e)
        End If
        If (e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down) Then
            lvResults_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Checking loads shipping lines and preselects shipline; unchecking loads agents. Switching
    ''' between the two radios fires both this handler and rbAgent's.
    ''' </summary>
    Private Sub rbShippingLine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbShippingLine.CheckedChanged
        cboVendor.Enabled = True
        If rbShippingLine.Checked = True Then
            loadshippinglines()
            cboVendor.Text = shipline
            btnAdd.Enabled = True
        Else
            loadagents()
        End If
    End Sub

    Private Sub rbAgent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAgent.CheckedChanged
        cboVendor.Enabled = True
        ' The forwarder button is shown only while the agent radio is checked.
        If rbAgent.Checked = True Then
            btnForwarder.Visible = True
            loadagents()
        Else
            btnForwarder.Visible = False
            loadshippinglines()
        End If
    End Sub
    Private Sub loadshippinglines()
        Dim getData As New loadsticombos
        'load shipping lines
        getData.myshippinglines(cboVendor, myuserid)

    End Sub
    Private Sub loadagents()
        Dim getData As New loadsticombos
        getData.loadagents(cboVendor)
    End Sub

    Private Sub cboVendor_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboVendor.SelectionChangeCommitted
        ' Add becomes available only after a vendor is committed, or when the shipping-line radio
        ' is checked.
        btnAdd.Enabled = True
    End Sub

    ''' <summary>
    ''' This handles the index change, so it runs once for one pick.
    ''' </summary>
    Private Sub cboChargeDescription_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboChargeDescription.SelectedIndexChanged
        Try
            ' chrgID is read by both row builders. A selection that is not a charge makes the cast
            ' throw, which the catch ignores.
            chrgID = CType(cboChargeDescription.SelectedItem, charge).chargeid
            If txtAmount.Enabled = False Then
                txtAmount.Enabled = True
            End If
            ' A container-deposit charge opens the deposit dialog and skips the account setup, so
            ' the Dr* fields keep their values from the previous charge.
            If cboChargeDescription.Text.ToLower.Contains("container deposit") Then
                UICompanyDeposit.ShowDialog()
                Exit Sub
            End If

            DrAccountID = 0
            DrAccountItemID = 0
            DraccType = ""
            DraccType = CType(cboChargeDescription.SelectedItem, charge).Account.accountType
            DrAccountID = CType(cboChargeDescription.SelectedItem, charge).Account.accountId
            DrAccountItemID = CType(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemId
            DraccountItemName = CType(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemName
            DrAccountName = CType(cboChargeDescription.SelectedItem, charge).Account.accountName
            Dim ld As New loadsticombos()

            ' When the charge has an account item, its name replaces the account name passed to
            ' the header edit. For example, an item name of "Freight" wins over the account's
            ' name.
            If DraccountItemName.Length > 0 Then
                DrAccountName = DraccountItemName
            Else
                DrAccountName = DrAccountName
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter in the amount box presses Add, which saves the row while the caption is
            ' "&Save".
            btnAdd.PerformClick()

        End If
    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Keeps From no later than To by pulling To forward; the handler at 448 does the
            ' reverse by pulling From back.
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

    Private Sub lvMaster_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvMaster.KeyUp
        ' Arrow keys re-run the click handling once the selection has moved to the adjacent row.
        If (e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down) Then
            lvMaster_Click(sender, e)
        End If
    End Sub

    Private Sub btnCharges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCharges.Click
        Try
            Dim dCharge As New UIAddcharges
            dCharge.ShowDialog()
            ' After the charge dialog closes, the charge list is reloaded, filtered by curSymbol
            ' when one is set.
            If curSymbol = "" Then
                loadcharges()
            Else
                loadcharges(curSymbol)
            End If
        Catch ex As Exception

        End Try
    End Sub




    Private Sub btnContainerNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchBL.Click
        Try
            ' A blank house bill of lading does nothing; otherwise the list is filled for that
            ' bill.
            If txtHseBillofLading.Text.Length = 0 Then
                Exit Sub

            End If

            fill_Listviewbycontainer()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub AcceptDepositToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcceptDepositToolStripMenuItem.Click
        ' The deposit form receives the current MasterBL and omid.
        Dim containerDeposit As New frmContainerDeposit(MasterBL, omid)
        containerDeposit.ShowDialog()

    End Sub

    Private Sub lvMaster_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvMaster.Leave
        ' Despite its name, this handler runs on Leave, disabling the deposit menu item when focus
        ' moves off lvMaster.
        tsContainerDeposit.Enabled = False

    End Sub


    Private Sub tsContainerDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsContainerDeposit.Click
        Dim containerDeposit As New frmContainerDeposit(MasterBL, omid)
        containerDeposit.ShowDialog()
    End Sub

    Private Sub cboHseBL_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHseBL.SelectionChangeCommitted
        ' The house id and consignee client id are taken only while customer payment is ticked;
        ' Final OK uses them for the client and for ohid.
        If chkbxCustomerPayment.Checked = True Then
            ohid = CType(cboHseBL.SelectedItem, norrarix).norrarixid
            clid = CType(cboHseBL.SelectedItem, norrarix).consignee.clientid
        End If
    End Sub

    Private Sub lnkRecordCash_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs)
        ' This handler has no Handles clause, so it runs only if it is wired up elsewhere.
        addBankDepositOld.ShowDialog()

    End Sub
End Class
