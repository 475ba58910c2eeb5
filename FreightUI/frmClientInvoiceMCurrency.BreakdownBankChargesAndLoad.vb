' Handles events on a multi-currency client invoice form, keeping form-level fields in step with
' the lookup, grid and list controls. Choosing a client loads that client's current jobs into a
' list, and double-clicking a job selects it. Account, terms, bank and currency-rate choices are
' copied into fields that other code reads later. Invoice breakdown rows move between the grid and
' the invoice identified by InvoiceID, and checked port-call rows are saved against that same
' invoice. Many handlers have empty Catch blocks, so a failed step leaves the form as it was and
' shows no message.
Imports System.Data.SqlClient
Imports LansaVex
Imports ObjectListView
Imports Microsoft.Reporting.WinForms
Imports StimulsoftNew.Report

Partial Public Class frmClientInvoiceMCurrency
    Inherits Form



    ''' <summary>
    ''' The client id goes into _clID before loading, because loadInvoiceCustomersByClient reads
    ''' that field rather than taking a parameter.
    ''' </summary>
    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            _clID = CType(cboClient.SelectedItem, client).clientid
            loadInvoiceCustomersByClient()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears lvCustomers, then fills lvClearingBilling with the ArrayList of current jobs returned
    ''' for _clID.
    ''' </summary>
    Private Sub loadInvoiceCustomersByClient()
        Try

            Dim objClient As New package
            lvCustomers.Items.Clear()

            Dim lstDetails As ArrayList = objClient.selectCurrentJobsByClient(_clID)

            lvClearingBilling.SetObjects(lstDetails)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvClearingBilling_DoubleClick(sender As Object, e As EventArgs) Handles lvClearingBilling.DoubleClick
        Try
            Cursor.Current = Cursors.WaitCursor

            ' When flagSelect is already set, the exit button is relabelled and its Click handler
            ' is run through PerformClick before the new row is selected.
            If Not flagSelect Then
                selectClient()
            Else
                btnExit.Text = "&Cancel estimate"
                btnExit.PerformClick()
                flagSelect = False 'indicate that you are selecting a different client on double click so that the prev client data is kept
                selectClient()
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LoadPortCallDischarge()
        Dim objpackage1 = New package
        Try

            Dim portCalllist As ArrayList = objpackage1.selectPortCallDischargebyhouseInvoice(_hseID)
            ' For the house invoice _hseID, an empty result hides the list, but SetObjects still
            ' runs, so any earlier rows are replaced by an empty set.
            If portCalllist.Count > 0 Then
                lvPortCallDischarge.Visible = True
            Else : lvPortCallDischarge.Visible = False
            End If
            lvPortCallDischarge.SetObjects(portCalllist)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub PortCallInvoice()

        ' The package and its Shortages are copied from each checked port call. There is no Try
        ' here, so a failure stops the remaining rows.
        For Each objpack As package In lvPortCallDischarge.CheckedObjects
            ' Each row gets a fresh package carrying only packageid and Shortages, so no other
            ' fields from the listed object reach editPortCallInvoice.
            Dim localp As New package
            With localp
                .packageid = objpack.packageid
                .Shortages = objpack.Shortages
                .editPortCallInvoice(InvoiceID)
            End With

        Next


    End Sub

    ''' <summary>
    ''' One invoicedetail instance is reused for every row, and each field is overwritten before
    ''' each addclientinvoiceBreakDown call.
    ''' </summary>
    Private Sub AddInvoiceBreakdown()
        Dim objCInvoice As New clientinvoice(InvoiceID)
        Dim objclientinvoiceBreakdown As New invoicedetail
        ' The upper bound RowCount - 2 skips the last grid row, the new-row placeholder; with 4
        ' rows shown, indices 0 to 2 are saved.
        For int As Int16 = 0 To dgvBreakDownDetails.RowCount - 2
            With objclientinvoiceBreakdown

                .invoice = objCInvoice

                ' Blank (DBNull) cells fall back to defaults: charge id 0, Qty 1 and chargeamount
                ' 1.
                If Me.dgvBreakDownDetails.Item("cboBreakdownDescription", int).Value Is DBNull.Value Then
                    .mycharge = New charge(0)
                Else
                    .mycharge = New charge(Me.dgvBreakDownDetails.Item("cboBreakdownDescription", int).Value)
                End If

                If Me.dgvBreakDownDetails.Item("txtPercentage", int).Value Is DBNull.Value Then
                    .Qty = 1
                Else
                    .Qty = Me.dgvBreakDownDetails.Item("txtPercentage", int).Value
                End If

                If Me.dgvBreakDownDetails.Item("txtBreakDownAmt", int).Value Is DBNull.Value Then
                    .chargeamount = 1
                Else

                    .chargeamount = Me.dgvBreakDownDetails.Item("txtBreakDownAmt", int).Value
                End If

                ' The detail id also accepts Nothing, as in a row typed in by the user rather than
                ' added by LoadInvoiceBreakDownDetails; such rows get id 0.
                If Me.dgvBreakDownDetails.Item("txtDetailID", int).Value Is DBNull.Value Or Me.dgvBreakDownDetails.Item("txtDetailID", int).Value Is Nothing Then
                    .invoicedetailid = 0
                Else
                    .invoicedetailid = Me.dgvBreakDownDetails.Item("txtDetailID", int).Value
                End If

                .addclientinvoiceBreakDown()
            End With
        Next
    End Sub

    Private Sub chkbxBreakDown_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxBreakDown.CheckedChanged
        ' loadBDcharges runs each time the box is checked, before the grid is shown. Unchecking
        ' only hides the grid and keeps its rows.
        If chkbxBreakDown.Checked = True Then
            loadBDcharges()
            dgvBreakDownDetails.Visible = True
        Else
            dgvBreakDownDetails.Visible = False
        End If
    End Sub

    Private Sub dgvBreakDownDetails_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvBreakDownDetails.CellValueChanged
        Try
            ' Only a positive percentage drives the amount, so a zero or blank percentage leaves a
            ' typed amount alone.
            If dgvBreakDownDetails.Rows(e.RowIndex).Cells("txtPercentage").Value > 0 Then
                ' Amount = percentage / 100 × invoice total; 15 with a total of 2000 gives 300.
                ' Non-numeric total text makes CDec throw, and that error is discarded.
                dgvBreakDownDetails.Rows(e.RowIndex).Cells("txtBreakDownAmt").Value = (dgvBreakDownDetails.Rows(e.RowIndex).Cells("txtPercentage").Value / 100) * CDec(txtTotalInvoiceAmount.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LoadInvoiceBreakDownDetails()
        Try

            Try
                ' Keeps the current row's first-column value in CurrentMarker before the rows are
                ' cleared. The inner Try covers a grid with rows but no current row.
                If dgvBreakDownDetails.Rows.Count > 0 Then CurrentMarker = dgvBreakDownDetails.CurrentRow.Cells(0).Value

            Catch ex As Exception

            End Try

            Dim blnAllowedit As Boolean = True
            Dim objdet As New invoicedetail(0, 0, 0, 0, New clientinvoice(InvoiceID))
            Dim lstclientinvoiceBreakdown As ArrayList = objdet.selectclientinvoiceBreakDown()

            Dim originalAllowAdd = dgvBreakDownDetails.AllowUserToAddRows
            ' AllowUserToAddRows is switched on for the reload and set back to its original value
            ' once the rows have been added.
            dgvBreakDownDetails.AllowUserToAddRows = True

            Dim myR As DataGridViewRow = Nothing
            Try
                ' Rows.Clear empties the grid on the first pass. Any exception from the loop is
                ' discarded so the reload goes on.
                For Each myR In dgvBreakDownDetails.Rows
                    dgvBreakDownDetails.Rows.Clear()
                Next
            Catch ex As Exception

            End Try


            For Each objOfInvoiceBreakDown As invoicedetail In lstclientinvoiceBreakdown
                With objOfInvoiceBreakDown
                    ' Values are added by position as charge id, Qty, amount and detail id, the
                    ' same four values AddInvoiceBreakdown reads back by column name.
                    dgvBreakDownDetails.Rows.Add(New Object() {.mycharge.chargeid, .Qty, .chargeamount, .invoicedetailid})
                End With
            Next

            dgvBreakDownDetails.AllowUserToAddRows = originalAllowAdd

        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtQty_KeyUp(sender As Object, e As KeyEventArgs) Handles txtQty.KeyUp
        Try

            ' Pressing Enter in the quantity box acts like pressing Add.
            If e.KeyCode = Keys.Enter Then
                btnAdd_Click(sender, e)
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub chkbxAddBankCharges_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAddBankCharges.CheckedChanged
        ' Unchecking only sets BankChargeRate to 0; calc_total_amounttax runs only on the checked
        ' path, through selectBankChargeRate.
        If chkbxAddBankCharges.Checked = True Then
            selectBankChargeRate()

        Else : BankChargeRate = 0
        End If
    End Sub

    Private Sub selectBankChargeRate()
        Try
            Dim objtaxs As New tax
            Dim bankchargetax As tax = objtaxs.selectBankChargeRate()
            BankChargeRate = bankchargetax.taxrate
            ' The rate is held as a fraction and shown as a percentage, so 0.025 shows as "2.5%".
            lnkBankChargeRate.Text = BankChargeRate * 100 & "%"
            calc_total_amounttax()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboAccountsReceivable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboAccountsReceivable.SelectedIndexChanged
        Try
            ' The ids are reset first, so an empty or failed selection leaves 0 rather than the
            ' previous account. The type and name fields are not reset.
            DrAccountID = 0
            DrAccountItemID = 0
            If cboAccountsReceivable.SelectedItem Is Nothing Then
                Exit Sub
            End If

            DraccType = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountType
            DrAccountID = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountId
            DrAccountItemID = CType(cboAccountsReceivable.SelectedItem, accountItem).AccountItemId
            DrAccountItemName = CType(cboAccountsReceivable.SelectedItem, accountItem).AccountItemName
            DrAccountName = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountName
            ' When the item has no name, the account name is used in its place.
            If DrAccountItemName = "" Then DrAccountItemName = DrAccountName
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboTerms_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTerms.SelectedIndexChanged
        Try
            termId = CType(cboTerms.SelectedItem, clientinvoiceterm).clientinvoicetermid
            ' Due date = invoice date + the term's NoOfDays, so a 30-day term gives the invoice
            ' date plus 30 days. This runs only when the term changes.
            dtpInvoiceDueDate.Value = dtpInvoiceDate.Value.AddDays(CType(cboTerms.SelectedItem, clientinvoiceterm).NoOfDays)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAddTerm_Click(sender As Object, e As EventArgs) Handles btnAddTerm.Click
        Dim frm As New UITerms()
        frm.ShowDialog()
        ' The terms list is reloaded after the dialog closes, so terms added there show up in the
        ' combo.
        loadTerms()

    End Sub

    Private Sub lnkDocs_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDocs.LinkClicked
        ' Opens the document form for HBL without a modal dialog, so this invoice form stays
        ' usable.
        Dim frmupclient As New frmDocumentManagement(HBL)
        frmupclient.WindowState = FormWindowState.Normal
        frmupclient.Show()


    End Sub
    Private Sub MoveUoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoveUoToolStripMenuItem.Click
        MoveItemUp()
    End Sub
    ''' <summary>
    ''' Moves the selected item up one place by removing it and inserting it at index - 1; the first
    ''' item stays put. Selected is set again after the reinsert.
    ''' </summary>
    Private Sub MoveItemUp()
        If lvResults.SelectedItems.Count > 0 Then
            Dim item As ListViewItem = lvResults.SelectedItems(0)
            Dim index = item.Index
            If index > 0 Then
                lvResults.Items.RemoveAt(index)
                lvResults.Items.Insert(index - 1, item)
                lvResults.Focus()
                item.Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors MoveItemUp: the item is reinserted at index + 1, and the last item stays put.
    ''' </summary>
    Private Sub MoveItemDown()
        If lvResults.SelectedItems.Count > 0 Then
            Dim item As ListViewItem = lvResults.SelectedItems(0)
            Dim index = item.Index

            If index < lvResults.Items.Count - 1 Then
                lvResults.Items.RemoveAt(index)
                lvResults.Items.Insert(index + 1, item)
                lvResults.Focus()
                item.Selected = True

            End If
        End If
    End Sub
    Private Sub MoveDownToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoveDownToolStripMenuItem.Click
        MoveItemDown()
    End Sub


    Private Sub lvClearingBilling_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvClearingBilling.SelectedIndexChanged

    End Sub

    Private Sub cboHseBL_TextChanged(sender As Object, e As KeyEventArgs) Handles cboHseBL.KeyUp

    End Sub
    Private Sub cboBank1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBank1.SelectedIndexChanged
        bankid = CType(cboBank1.SelectedItem, bank).bankid
    End Sub

    Private Sub cboChargeDescription_KeyUp(sender As Object, e As KeyEventArgs) Handles cboChargeDescription.KeyUp
        ' Enter moves focus to the rate box only once a charge description has been typed.
        If cboChargeDescription.Text.Length > 0 Then
            If e.KeyData = Keys.Enter Then
                txtChargeRate.Focus()
            End If
        End If
    End Sub

    Private Sub txtChargeRate_KeyUp(sender As Object, e As KeyEventArgs) Handles txtChargeRate.KeyUp
        If e.KeyData = Keys.Enter Then
            btnAdd_Click(sender, e)
        End If
    End Sub

    Private Sub txtMasterBillofLading_TextChanged(sender As Object, e As EventArgs) Handles txtMasterBillofLading.TextChanged

    End Sub

    Private Sub txtBillCurRate_TextChanged(sender As Object, e As EventArgs) Handles txtBillCurRate.TextChanged
        Try
            ' CurrencyRate follows the text as it is typed; if converting the text throws, the
            ' previous value is kept.
            CurrencyRate = txtBillCurRate.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Async Sub ClientInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If ChartOfAccounts Then
            btnCharges.Visible = True
        Else
            btnCharges.Visible = False
        End If

        ' Lookups are loaded and the default 30-day due date is set before the branch, so an
        ' existing invoice's details load after them.
        loadTerms()
        loadcurrencies()
        loadcharges()
        loadBanks()
        loadTaxTables()
        dtpInvoiceDueDate.Value = dtpInvoiceDate.Value.AddDays(30)
        ' A non-zero InvoiceID opens an existing invoice for update. Zero starts a new one, with
        ' the currency that currency(0).selectcurrency returns as the default.
        If InvoiceID <> 0 Then
            InvoiceJobDetails()
            loadinvoicedetails()
            btnAdd.Enabled = True
            btnAdd.Text = "&Add"
            btnFinalOK.Enabled = True
            btnFinalOK.Text = "&Update Invoice"

        Else
            Dim objcurr As New currency(0)
            objcurr = objcurr.selectcurrency()
            curID = objcurr.currencyid
            lblCurr1.Text = objcurr.currencyname
            cboCurrency.Text = objcurr.currencyname

        End If
        ' For the air freight company default, the bill-of-lading captions become air waybill
        ' captions.
        If companyDefault = "AIR FREIGHT" Then
            lblEnterHseBL.Text = "Enter/Select Air Waybill:"
            rbBL.Text = "Air Waybill"
            lblSearchBL.Text = "Search Air Waybill:"
            colBillOfLading.Text = "Air Waybill"

        End If
    End Sub

    Private Async Sub selectBillLadingMBL()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' DataSource is cleared before Items.Clear, because a ComboBox does not allow its
            ' Items to be changed while it is bound.
            cboHseBL.DataSource = Nothing
            cboHseBL.Items.Clear()

            Dim objNorrarix As New norrarix(0)
            Dim BLnumber = txtMasterBillofLading.Text.Trim
            Dim lstClients As List(Of norrarix) = Await objNorrarix.selectClientBillMBLAsync(BLnumber)

            ' An empty result shows a message and leaves the combo empty. The cursor is restored
            ' on this path, on the success path and in the Catch.
            If lstClients.Count = 0 Then
                MsgBox("No Entry found", MsgBoxStyle.Information, "BL/AWB")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            PictureBox1.Visible = True
            cboHseBL.DataSource = lstClients
            cboHseBL.DisplayMember = "housecombo"
            cboHseBL.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

End Class
