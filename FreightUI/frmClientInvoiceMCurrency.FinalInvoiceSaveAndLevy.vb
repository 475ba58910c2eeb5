' Drives charge entry and the final save of a multi-currency client invoice. Picking a charge
' loads its rate, account and tax table into form fields and refreshes the tax-table combo.
' Clicking a row in lvResults copies that row's columns back into the edit controls. The final
' button writes the invoice header and then one detail per list row, using fixed sub-item columns:
' 0 name, 1 rate, 2 quantity, 3 amount, 4 levy, 5 tax, 9 charge id, 10 type, 11 tax table id, 12
' description, 14 detail id. Form-level fields such as taxTableID, invDetailId, _hseID and the
' debit account values carry state between these handlers, so the order of selection, click and
' save matters.
Imports LansaVex

Partial Public Class frmClientInvoiceMCurrency
    Inherits System.Windows.Forms.Form



    Private Sub calc_Levy(ByVal amt As Decimal)
        Try
            tottax = 0
            totLevy = 0
            ' The entry only carries the query; its taxTable is set from the current taxTableID
            ' before selecttaxTableEntry is called.
            Dim getTaxEntry As New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            getTaxEntry.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim resultsTaxTableEntry As ArrayList = getTaxEntry.selecttaxTableEntry()

            For Each myTaxTableEntry As taxTableEntry In resultsTaxTableEntry
                Dim mycharge As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", "", (CType(cboChargeDescription.SelectedItem, charge)).taxable, Nothing, Nothing, Nothing, New taxtable(taxTableID, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
                If myTaxTableEntry.Levy Then
                    ' Rounding happens inside the loop, so each levy share is rounded as it is
                    ' added rather than once at the end.
                    totLevy = Math.Round(totLevy + (amt * myTaxTableEntry.taxValue), 2)
                End If
            Next

        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Handles both SelectionChangeCommitted and SelectedIndexChanged, so it can run more than once
    ''' for one pick. It also runs when code changes the selection. It copies the selected charge's
    ''' id, type, rate, name, account, account item and taxable flag into form fields.
    ''' </summary>
    Private Sub cboChargeDescription_SelectionChangeCommitted( _
   ByVal sender As Object, ByVal e As System.EventArgs) _
   Handles cboChargeDescription.SelectionChangeCommitted, cboChargeDescription.SelectedIndexChanged


        Try


            Dim getCharge As New charge(Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)

            Dim mycharge As charge = New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, CType(cboChargeDescription.SelectedItem, charge).chargename, CType(cboChargeDescription.SelectedItem, charge).type, Nothing, CType(cboChargeDescription.SelectedItem, charge).chargeRate, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)

            lblChargeId.Text = CType(mycharge.chargeid, String)
            chargetype = mycharge.type
            txtChargeRate.Text = mycharge.chargeRate
            chargeName = mycharge.chargename
            accId = CType(cboChargeDescription.SelectedItem, charge).Account.accountId
            accItemId = CType(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemId
            taxable = CType(cboChargeDescription.SelectedItem, charge).taxable

            accName = CType(cboChargeDescription.SelectedItem, charge).Account.accountName
            ' Taking the absolute value lets both 1 and -1 (the numeric value of VB True) count as
            ' taxable. Any other value falls back to tax table 1.
            If Math.Abs(taxable) = 1 Then
                taxTableID = CType(cboChargeDescription.SelectedItem, charge).taxTable.taxTableID
            Else
                taxTableID = 1
            End If

            ' Must follow the taxTableID assignment, because taxtableName1 queries by that field.
            taxtableName1()

            Dim mymasterexpensesdetail As New masterexpensesdetail(Nothing, Nothing, New masterexpenses(Nothing, Nothing, New OceanMaster(omid, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, Nothing), New charge(CInt(lblChargeId.Text), "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing), Nothing, "", Nothing)


            ' Amount is recomputed as quantity times rate only when a quantity is present. For
            ' example, 3 × 150.50 gives 451.50. Non-numeric text throws, and the empty Catch
            ' leaves the amount unchanged.
            If txtQty.Text.Length > 0 Then
                txtAmount.Text = CDec(txtQty.Text) * CDec(txtChargeRate.Text)
            End If


        Catch ex As Exception

        End Try



    End Sub

    ''' <summary>
    ''' Shows in cboTaxTable the name that selecttaxTableNameById returns for the current
    ''' taxTableID, and binds no list.
    ''' </summary>
    Private Sub taxtableName()

        Try


            Dim mytaxTable As New taxtable(taxTableID, "", Nothing)
            cboTaxTable.Text = mytaxTable.selecttaxTableNameById


        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Rebinds cboTaxTable to the list that selecttaxTableName1 returns for the current taxTableID.
    ''' </summary>
    Private Sub taxtableName1()

        Try

            Dim mytaxTable As New taxtable(taxTableID, "", Nothing)
            Dim result As ArrayList = mytaxTable.selecttaxTableName1

            ' DataSource is cleared first because a bound ComboBox does not allow its Items
            ' collection to be modified.
            cboTaxTable.DataSource = Nothing
            cboTaxTable.Items.Clear()


            cboTaxTable.DataSource = result
            cboTaxTable.DisplayMember = "TaxTableName"
            cboTaxTable.ValueMember = "TaxTableID"

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' The button's caption selects its role. As Cancel, it closes the charge panel and gives
    ''' control back to the list. As Delete, it removes the selected row. When Editing is set, the
    ''' stored detail identified by invDetailId is deleted first, and the row is removed only if
    ''' deleteinvoicedetailCurrency returns 1. When Editing is not set, the row is removed from the
    ''' list only.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Try
            If btnDelete.Text = "&Cancel" Then

                pnlCharges.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnAdd.Enabled = True
                btnDelete.Enabled = False
            ElseIf btnDelete.Text = "&Delete" Then
                If Editing = True Then
                    Dim response As New MsgBoxResult
                    response = MsgBox("Are you sure you want to delete the selected invoice detail", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")
                    Select Case response
                        Case MsgBoxResult.Yes


                            Try
                                Dim mycheckdetail As New invoicedetail(invDetailId, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing)
                                Dim myval As Integer = mycheckdetail.deleteinvoicedetailCurrency
                                If myval = 1 Then
                                    MsgBox("Deleted", MsgBoxStyle.Information, "")
                                Else
                                    Exit Sub
                                End If
                            Catch ex As Exception
                                MsgBox(ex.Message, MsgBoxStyle.Information, "Deletion Confirmation")
                                Exit Sub
                            End Try

                        Case Else
                            Exit Sub
                    End Select
                End If

                ' Throws if no row is selected; the outer empty Catch then ends the handler
                ' without recalculating totals.
                lvResults.SelectedItems.Item(0).Remove()

                ' Totals are recomputed after removal so they reflect the remaining rows.
                calc_total_amounttax()

                btnAdd.Text = "&Add"
                pnlCharges.Enabled = False

                btnDelete.Text = "&Cancel"
            End If
        Catch ex As Exception

        End Try



    End Sub

    ''' <summary>
    ''' Loads the selected row into the edit controls and switches the buttons into Edit and Delete
    ''' mode.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click

        Try


            Dim mylistitem As ListViewItem
            btnDelete.Text = "&Delete"
            btnAdd.Text = "&Edit"
            btnDelete.Enabled = True
            ' With no selection, Item(0) throws, and the handler exits silently through the empty
            ' Catch.
            mylistitem = Me.lvResults.SelectedItems.Item(0)
            ' Setting the charge text may trigger the selection handler. Because amount, quantity
            ' and rate are assigned after it, the row's stored values override anything that
            ' handler computed.
            cboChargeDescription.Text = mylistitem.SubItems(0).Text
            txtAmount.Text = mylistitem.SubItems(3).Text
            Me.lblChargeId.Text = mylistitem.SubItems(9).Text
            _hseID = CInt(mylistitem.SubItems(8).Text)
            txtQty.Text = mylistitem.SubItems(2).Text
            txtChargeRate.Text = mylistitem.SubItems(1).Text
            txtDetails.Text = mylistitem.SubItems(12).Text
            ' Stored so btnDelete_Click and later saves know which persisted detail this row is.
            invDetailId = CInt(mylistitem.SubItems(14).Text)

            mylistitem = Nothing

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Resolves the debit account from cboAccountsReceivable only while DrAccountID is still 0, so
    ''' later clicks reuse the first choice. If nothing is selected, the click does nothing.
    ''' </summary>
    Private Sub btnFinalOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalOK.Click

        If DrAccountID = 0 Then
            Try
                If cboAccountsReceivable.SelectedItem Is Nothing Then
                    Exit Sub

                End If


                DraccType = CType(cboAccountsReceivable.SelectedItem(), accountItem).Account.accountType
                DrAccountID =
                    CType(cboAccountsReceivable.SelectedItem(), accountItem).Account.accountId
                DrAccountItemID =
                    CType(cboAccountsReceivable.SelectedItem(), accountItem).AccountItemId
                DrAccountItemName =
                    CType(cboAccountsReceivable.SelectedItem(), accountItem).AccountItemName


                DrAccountName =
                    CType(cboAccountsReceivable.SelectedItem(), accountItem).Account.accountName

                ' An empty item name falls back to the account name, so a name is always sent to
                ' the header save.
                If DrAccountItemName = "" Then
                    DrAccountItemName = DrAccountName
                End If

            Catch ex As Exception

            End Try
        End If

        If MsgBox("Is the Invoice Date and Other details correct? ", MsgBoxStyle.Information + MsgBoxStyle.YesNo,
                  "Check Invoice Date") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Only the total is checked here. Blank tax or levy boxes make CDec throw below, and the
        ' error is shown in a message box.
        If txtTotalInvoiceAmount.Text = "" Then
            MsgBox("Please enter invoice details", , "Details Needed")
            Exit Sub
        End If
        ' One detail object is reused for every row. Each iteration overwrites its properties
        ' before the add call.
        Dim myinvoicedetail As New invoicedetail(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "",
                                                 Nothing, Nothing, Nothing)
        Dim myclientinvoice As New clientinvoice(Nothing, 0, Nothing, Nothing, Nothing, "", Nothing,
                                                 "", "", 0, 0, "", 0, 0, Nothing, Nothing,
                                                 Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing,
                                                 Nothing, Nothing, "", 0, False, Nothing)

        ' The button caption decides between inserting a new invoice and updating an existing one.
        If btnFinalOK.Text = "&Save Invoice" Then

            Try


                With myclientinvoice
                    .invoicedate = dtpInvoiceDate.Value
                    .invoicenumber = txtInvoiceNumber.Text
                    .invoiceamount = CDec(txtTotalInvoiceAmount.Text)
                    .notes = txtNotes.Text
                    .clientinvoiceid = InvoiceID
                    .totaltax = CDec(txtInvoiceTax.Text)
                    .TotalLevy = CDec(txtLevy.Text)
                    .user = Me.auser
                    .DueDate = dtpInvoiceDueDate.Value.Date
                    .Term = New clientinvoiceterm(termId, "", "", Nothing, Nothing, Nothing)
                    .QtyInvoice = True
                    .Bank = New bank(bankid, "", "", Nothing, Nothing, "", Nothing,
                                     "", "", False, "", "")
                    ' Details are written only if the header call returns True; otherwise the
                    ' handler stops and leaves the form as it is.
                    If .editclientinvoice(curID, CurrencyRate, whtax, BankChargeRate, DrAccountID, DrAccountItemID,
                                          DraccType, DrAccountItemName) Then
                        ' The Int16 counter limits the loop to 32767 rows.
                        For i As Int16 = 0 To lvResults.Items.Count - 1

                            With myinvoicedetail
                                .invoice = myclientinvoice
                                .chargeamount = CDec(lvResults.Items(i).SubItems(3).Text)
                                .ChargeLevy = CDec(lvResults.Items(i).SubItems(4).Text)
                                .chargetax = CDec(lvResults.Items(i).SubItems(5).Text)
                                .mycharge =
                                    New charge(CInt(lvResults.Items(i).SubItems(9).Text),
                                               lvResults.Items(i).SubItems(0).Text,
                                               lvResults.Items(i).SubItems(10).Text, Nothing,
                                               CDec(lvResults.Items(i).SubItems(1).Text), Nothing, Nothing,
                                               New taxtable(CInt(lvResults.Items(i).SubItems(11).Text), "",
                                                            Nothing), Nothing, Nothing, Nothing, "", "",
                                               Nothing, Nothing, Nothing, "", False, Nothing)
                                .DetailDescription = lvResults.Items(i).SubItems(12).Text
                                ' Quantity comes from column 2. _hseID is the single form-level
                                ' value, last set by lvResults_Click, and is passed for every row.
                                .addclientinvoicedetail(CDec(lvResults.Items(i).SubItems(2).Text), _hseID)

                            End With

                        Next
                    Else
                        Exit Sub
                    End If

                End With
                ' Breakdown, supplementary and port-call records are added after the header and
                ' details, so they can refer to the saved invoice.
                If chkbxBreakDown.Checked = True Then
                    AddInvoiceBreakdown()
                End If
                If chkbxSupplementary.Checked = True Then
                    myclientinvoice.addSupplementaryinvoice(True)
                End If
                If lvPortCallDischarge.Visible = True And lvPortCallDischarge.CheckedObjects.Count > 0 Then
                    PortCallInvoice()
                End If

                Dim response As New MsgBoxResult
                ' The estimate prompt appears only when the invoice came from an estimate (the
                ' estimate label is visible). Any failure while deleting it is ignored.
                If lblEstimateNo.Visible Then
                    response = MsgBox("Do you want to delete the estimate?", MsgBoxStyle.Question + MsgBoxStyle.YesNo,
                                      "Delete Estimate")
                    Select Case response
                        Case MsgBoxResult.Yes


                            Try
                                Dim myestimate As New estimate(CInt(lblEstimateNo.Text), Nothing, Nothing, Nothing, Nothing,
                                                               Nothing, "", Nothing, Nothing, Nothing, Nothing,
                                                               Nothing, Nothing, "", Nothing, Nothing,
                                                               False, "", "", False)
                                myestimate.deleteestimate()
                            Catch ex As Exception

                            End Try


                    End Select
                End If

                response = MsgBox("Do you want to enter a new invoice?", MsgBoxStyle.Question + MsgBoxStyle.YesNo,
                                  "New Invoice")
                Select Case response
                    Case MsgBoxResult.Yes


                        Try

                            ' Clears the ids and flags (InvoiceID 0, first_save True, omid and
                            ' _hseID 0) so the next save starts as a fresh invoice rather than
                            ' editing this one.
                            whtax = 0
                            chkbxWHT1.Checked = False
                            cboHseBL.Enabled = True
                            txtInvoiceNumber.Enabled = True
                            chkbxSupplementary.Enabled = True
                            chkbxSupplementary.Checked = False
                            dtpETA.Enabled = True
                            tottax = 0
                            first_save = True
                            omid = 0
                            _hseID = 0
                            InvoiceID = 0
                            edit = False
                            invDetailId = 0
                            lvResults.Items.Clear()
                            pnlCharges.Enabled = False
                            btnAdd.Enabled = False
                            txtTotalInvoiceAmount.Text = ""
                            txtInvoiceamount.Text = ""
                            txtInvoiceTax.Text = ""
                            flagSelect = False
                            btnExit.Text = "E&xit"
                            btnAdd.Text = "&Add"
                            btnDelete.Text = "&Cancel"
                            btnFinalOK.Enabled = False
                            txtAmount.Text = ""
                            cboHseBL.Items.Clear()

                        Catch ex As Exception

                        End Try
                    Case Else
                        ' Declining a new invoice closes this form and shows UIInvoiceList
                        ' maximized as an MDI child of MainForm1.
                        Me.Close()

                        UIInvoiceList.MdiParent = MainForm1
                        UIInvoiceList.WindowState = FormWindowState.Maximized

                        UIInvoiceList.Show()

                End Select
            Catch ex As Exception
                ' Any exception from parsing or saving is reported to the user here.
                MsgBox(ex.Message, MsgBoxStyle.Information, "Saving Invoice...")

            End Try
        ElseIf btnFinalOK.Text = "&Update Invoice" Then
            ' Same flow as the save path, but uses the Editing variants. Each detail also carries
            ' its stored id from column 14, and the form closes after a successful update.
            Try
            With myclientinvoice
                .invoicedate = dtpInvoiceDate.Value
                .invoicenumber = txtInvoiceNumber.Text
                .invoiceamount = CDec(txtTotalInvoiceAmount.Text)
                .notes = txtNotes.Text
                .clientinvoiceid = InvoiceID
                .totaltax = CDec(txtInvoiceTax.Text)
                .TotalLevy = CDec(txtLevy.Text)
                .user = Me.auser
                .DueDate = dtpInvoiceDueDate.Value.Date
                .Term = New clientinvoiceterm(termId, "", "", Nothing, Nothing, Nothing)
                .QtyInvoice = True
                .Bank = New bank(bankid, "", "", Nothing, Nothing, "", Nothing, "", "", False, "", "")
                If .editclientinvoiceEditing(curID, CurrencyRate, whtax, BankChargeRate, DrAccountID, DrAccountItemID, DraccType, DrAccountItemName) Then
                    For i As Int16 = 0 To lvResults.Items.Count - 1


                        With myinvoicedetail
                            .invoice = myclientinvoice
                            .chargeamount = CDec(lvResults.Items(i).SubItems(3).Text)
                            .ChargeLevy = CDec(lvResults.Items(i).SubItems(4).Text)
                            .chargetax = CDec(lvResults.Items(i).SubItems(5).Text)
                            ' Parsing through CDec before CInt also accepts an id written with
                            ' decimals, such as "12.0".
                            .invoicedetailid = CInt(CDec(lvResults.Items(i).SubItems(14).Text))
                            .mycharge =
                                New charge(CInt(lvResults.Items(i).SubItems(9).Text),
                                           lvResults.Items(i).SubItems(0).Text,
                                           lvResults.Items(i).SubItems(10).Text, Nothing,
                                           CDec(lvResults.Items(i).SubItems(1).Text), Nothing, Nothing,
                                           New taxtable(CInt(lvResults.Items(i).SubItems(11).Text), "",
                                                        Nothing), Nothing, Nothing, Nothing, "", "", Nothing,
                                           Nothing, Nothing, "", False, Nothing)
                            .DetailDescription = lvResults.Items(i).SubItems(12).Text
                            .addclientinvoicedetailEditing(CDec(lvResults.Items(i).SubItems(2).Text), _hseID)

                        End With

                    Next
                Else
                    Exit Sub
                End If

            End With
            Me.Close()

            UIInvoiceList.MdiParent = MainForm1
            UIInvoiceList.WindowState = FormWindowState.Maximized

            UIInvoiceList.Show()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Updating Invoice...")

            End Try
        End If


    End Sub

    ''' <summary>
    ''' KeyUp fires after the list has moved its selection. The Delete key reuses the delete
    ''' handler, and the arrow keys rerun the click handler so the edit controls follow the
    ''' highlighted row.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp

        If e.KeyCode = Keys.Delete Then

            Me.btnDelete_Click(sender, e)
        End If
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then

            Me.lvResults_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the amount box moves focus to the quantity box.
    ''' </summary>
    Private Sub txtAmount_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyUp

        Try
            If e.KeyCode = Keys.Enter Then
                txtQty.Focus()

            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
