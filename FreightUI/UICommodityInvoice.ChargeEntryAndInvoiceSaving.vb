' Drives the commodity invoice form from choosing a project to saving the invoice.
' btnProjectNoOK_Click finds the project by job number and sets clID and prjID. The create-invoice
' link then runs CreateInvoice, which inserts an invoice header and keeps its id in invID. Charge
' lines are entered through the charge combo and the rate, quantity and amount boxes, whose
' TextChanged handlers recalculate one another, and each line is kept as a row in lvResults.
' btnFinalOK_Click updates the header using curID and CurrencyRate, then stores each row as a
' detail. The handlers share form fields such as accId, accItemId, taxTableID and invStarted.
Imports LansaVex
Imports System.Drawing.Printing
Imports FontAwesome.Sharp
Imports MySql.Data.MySqlClient
Imports Spire.Barcode
Imports System.Math
Partial Public Class UICommodityInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles both SelectionChangeCommitted and SelectedIndexChanged, so one change of selection
    ''' can run it twice. It copies the selected charge's id, type, rate, product type and stock
    ''' quantity into the entry controls. It also sets taxTableID, accId and accItemId, which
    ''' btnFinalOK_Click later reads. Any failure, such as no selected item or an Account that is
    ''' not an accountItem on the cast, is swallowed by the empty Catch. Fields assigned before the
    ''' failing line keep their new values.
    ''' </summary>
    Private Sub cboChargeDescription_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.SelectionChangeCommitted, cboChargeDescription.SelectedIndexChanged
        'compute rate and taxrate
        Try

            Dim newtx As New taxtable(0, "", Nothing)
            Dim ncode As String
            Dim rcharge As charge
            rcharge = New charge(DirectCast(Me.cboChargeDescription.SelectedItem, charge).chargeid, "", (DirectCast(Me.cboChargeDescription.SelectedItem, charge)).type, 0, (DirectCast(Me.cboChargeDescription.SelectedItem, charge)).chargeRate, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", DirectCast(Me.cboChargeDescription.SelectedItem, charge).ChargeType, New inventory(0, 0, DirectCast(Me.cboChargeDescription.SelectedItem, charge).Inventory.Qty, Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, 0), 0, Nothing, "", False, Nothing)

            lblChargeId.Text = rcharge.chargeid
            chargetype = rcharge.type
            ' Writing the rate also fires txtChargeRate_TextChanged, which recomputes the amount
            ' from the current quantity.
            txtChargeRate.Text = rcharge.chargeRate
            taxTableID = DirectCast(Me.cboChargeDescription.SelectedItem, charge).taxTable.taxTableID

            ' The quantity panel is shown only for products.
            If rcharge.ChargeType = "Product" Then
                pnlQty.Visible = True
                lblStock.Text = rcharge.Inventory.Qty
            Else
                pnlQty.Visible = False
                lblStock.Text = ""
            End If
            ' Looks up the tax table's name by id, and an empty result is shown as "NO TAX".
            ncode = New taxtable(taxTableID, "", Nothing).selecttaxTableNameById
            If ncode = "" Then
                ncode = "NO TAX"
            End If

            cboTaxTable.Text = ncode
            accId = DirectCast(Me.cboChargeDescription.SelectedItem, charge).Account.accountId
            accItemId = DirectCast(DirectCast(Me.cboChargeDescription.SelectedItem, charge).Account, accountItem).AccountItemId
            If txtQty.Text.Length > 0 Then


                ' Recomputes the line amount as quantity times rate. For example, quantity 3 at
                ' rate 12.50 gives 37.50. A non-numeric quantity throws here and is ignored.
                txtAmount.Text = CDec(txtQty.Text) * CDec(txtChargeRate.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The button's caption picks the action. "&amp;Cancel" leaves edit mode without changes.
    ''' "&amp;Delete", which lvResults_Click sets, removes the selected row, recalculates the totals
    ''' and puts the button back into cancel mode.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Me.btnDelete.Text = "&Cancel" Then

                Me.pnlCharges.Enabled = False
                Me.lvResults.Enabled = True
                Me.btnAdd.Text = "&Add"
                Me.btnDelete.Enabled = False
            Else
                If Me.btnDelete.Text = "&Delete" Then
                    ' If no row is selected, Item(0) throws and the empty Catch leaves the list
                    ' and buttons unchanged.
                    Me.lvResults.SelectedItems.Item(0).Remove()

                    calc_total_amounttax()
                    Me.btnAdd.Text = "&Add"
                    Me.pnlCharges.Enabled = False
                    Me.btnDelete.Text = "&Cancel"
                    ' Once the last row is gone, the expenses option is offered again and
                    ' expensesInvoiced is cleared.
                    If Me.lvResults.Items.Count = 0 Then
                        pnlUseExpenses.Visible = True
                        pnlUsingExpenses.Visible = False
                        expensesInvoiced = False
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected row back into the entry controls and switches the buttons to edit and
    ''' delete. The rate is written last, so its TextChanged handler sets the amount to the row's
    ''' rate times its quantity. For example, rate 5 and quantity 4 give 20.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            Dim itm As ListViewItem
            Me.btnDelete.Text = "&Delete"
            Me.btnAdd.Text = "&Edit"
            btnDelete.Enabled = True
            itm = Me.lvResults.SelectedItems(0)
            cboChargeDescription.Text = itm.SubItems(0).Text
            txtAmount.Text = itm.SubItems(3).Text
            lblChargeId.Text = itm.SubItems(8).Text
            ' Column 7 of a row holds the project id, and column 8 holds the charge id.
            prjID = itm.SubItems(7).Text
            txtQty.Text = itm.SubItems(2).Text
            txtChargeRate.Text = itm.SubItems(1).Text
            itm = Nothing
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves the invoice that CreateInvoice already inserted. After the user confirms and a total
    ''' is present, it updates the header and then adds one detail per list row. If a detail insert
    ''' fails, the whole invoice is deleted.
    ''' </summary>
    Private Sub btnFinalOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalOK.Click
        'check first
        Dim ldone As Boolean
        If MsgBox("Are the details corect, do you want to save invoice? ", vbYesNo + vbQuestion, "Invoice Confirmation") = MsgBoxResult.Yes Then
            If txtTotalInvoiceAmount.Text = "" Then
                MsgBox("Please enter invoice details", vbOKOnly, "Details Needed")
                Exit Sub
            End If

            Dim recurrcount As Short = 1
            Dim recurrtype As String = ""
            Dim rectype As Short = 0
            Dim citems As New commodityinvoicedetail(0, 0, 0, 0, Nothing, Nothing, 0)
            Dim cinv As New commodityinvoice(0, 0, Nothing, Nothing, "", Date.MinValue, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Date.MinValue, 0)
            ' For a recurring invoice the period type is required. rectype becomes 1, and the
            ' count comes from nudNoOfPeriods.
            If chkbxRecurrentInvoice.Checked Then
                If cboPeriods.Text = "" Then
                    MsgBox("Select Duration Type")
                    Exit Sub
                End If
                rectype = 1
                recurrcount = nudNoOfPeriods.Value
                recurrtype = cboPeriods.Text
            End If

            prj = New project(prjID, "", "", "", "New", "", New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0), Nothing, Date.MinValue, Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, "", Date.MinValue, Date.MinValue, recurrcount, recurrtype, "", 0, "")

            Try
                With cinv
                    .invoicedate = dtpInvoiceDate.Value
                    .invoicenumber = txtInvoiceNumber.Text
                    ' Screen amounts are multiplied by CurrencyRate before saving. For example, a
                    ' total of 100 at rate 2.5 is stored as 250, and the tax is treated the same
                    ' way.
                    .invoiceamount = CDec(Me.txtTotalInvoiceAmount.Text) * CurrencyRate
                    .notes = txtNotes.Text
                    .clientinvoiceid = invID
                    .totaltax = CDec(txtInvoiceTax.Text) * CurrencyRate
                    .user = auser
                    .project = prj
                    .PayDate = dtpPayDate.Value.Date
                    If termID > 0 Then
                        .Term = New clientinvoiceterm(termID, "", "", 0, 0, 0)
                    Else
                        .Term = New clientinvoiceterm(0, "", "", 0, 0, 0)
                    End If
                    ' editclientinvoice updates the header whose id is invID. If it returns False
                    ' the method exits and the form stays open.
                    If .editclientinvoice(curID, CurrencyRate, rectype, accIdPosted) Then

                        ' The same detail object is reused for every row, with its fields
                        ' overwritten each pass. Column 3 holds the amount, 4 the tax, 9 the
                        ' charge type, 10 the tax table id, 1 the rate and 2 the quantity. accId
                        ' and accItemId come from the last charge picked in the combo, so every
                        ' row gets that account.
                        For curr As Short = 0 To lvResults.Items.Count - 1
                            With citems
                                .invoice = cinv
                                .chargeamount = lvResults.Items.Item(curr).SubItems(3).Text
                                .chargetax = lvResults.Items.Item(curr).SubItems(4).Text
                                .mycharge = New charge(lvResults.Items.Item(curr).SubItems(8).Text, lvResults.Items.Item(curr).SubItems(0).Text, lvResults.Items.Item(curr).SubItems(9).Text, 0, 0, Nothing, 0, New taxtable(lvResults.Items.Item(curr).SubItems(10).Text, "", Nothing), Nothing, New accountItem(accItemId, "", "", 0, Nothing, ""), New account(accId, "", "", 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), lvResults.Items.Item(curr).SubItems(1).Text, "", Nothing, 0, Nothing, "", False, Nothing)

                                ' When a detail cannot be added, the header is deleted. Only a
                                ' return of 1 from the delete clears the invoice number and
                                ' disables the form. The method exits either way, so the remaining
                                ' rows are skipped.
                                If .addclientinvoicedetail(lvResults.Items.Item(curr).SubItems(2).Text, clID) = False Then
                                    'delete invoice
                                    Dim linv As New commodityinvoice(invID, 0, Nothing, Nothing, "", Date.MinValue, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Date.MinValue, 0)
                                    If linv.deleteclientinvoice = 1 Then
                                        btnExit.Text = "E&xit"
                                        txtInvoiceNumber.Text = ""

                                        Me.btnAdd.Enabled = False
                                        grpbxProject.Enabled = False
                                        btnFinalOK.Enabled = False
                                    End If
                                    Exit Sub
                                End If
                            End With
                        Next
                        ' Clearing invStarted lets lnkCreateInvoice start a new invoice.
                        invStarted = False

                    Else
                        Exit Sub
                    End If

                End With
                If chkbxSupplementary.Checked Then
                    cinv.addSupplementaryinvoice(True)
                End If
                ' A visible estimate number means the invoice came from an estimate, which the
                ' user may delete. Failures of that delete are ignored, and the form still closes.
                If Me.lblEstimateNo.Visible = True Then
                    If MsgBox("Do you want to delete the estimate?", vbYesNo + vbQuestion, "Delete Estimate") = MsgBoxResult.Yes Then
                        Try
                            Dim est As New estimate(lblEstimateNo.Text, 0, Nothing, Nothing, Nothing, Date.MinValue, "", 0, 0, 0, 0, Nothing, Date.MinValue, "", Date.MinValue, Date.MinValue, False, "", "", False)
                            est.deleteestimate()
                        Catch ex As Exception

                        End Try
                    End If
                End If
                Me.Close()

            Catch ex As Exception
                ' Any exception during saving is shown to the user, and the form stays open.
                ' Header or detail changes made before the exception are not undone here.
                MsgBox(ex.Message, vbOKOnly + vbExclamation, "Invoice Not Saved")
            End Try

        Else
            ldone = True

        End If
    End Sub

    ''' <summary>
    ''' KeyUp fires after the list has already moved its selection. So Delete removes the current
    ''' row, and the arrow keys reload the entry controls for the newly selected row.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            Call btnDelete_Click(sender, e)

        End If
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            Call lvResults_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the amount, quantity or rate box runs btnAdd_Click, just as clicking the
    ''' button does.
    ''' </summary>
    Private Sub txtAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyUp, txtQty.KeyUp, txtChargeRate.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                Call btnAdd_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Starts a new invoice. It sets the pay date 30 days after the invoice date and ticks the
    ''' recurring box for a "Recurring" project. It then shows the client balance and inserts the
    ''' invoice header. If invoices already exist for this project, the new one must be confirmed as
    ''' supplementary, and that box is locked. Declining stops before anything is inserted.
    ''' </summary>
    Private Sub CreateInvoice()
        Try
            dtpPayDate.Value = dtpInvoiceDate.Value.AddDays(30)
            prj = New project(prjID, "", "", "", prjStatus, "", New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0), Nothing, Date.MinValue, Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, "", Date.MinValue, Date.MinValue, 1, "YEAR", "", 0, "")
            Dim cinv As New commodityinvoice(0, 0, Nothing, Nothing, "", Date.MinValue, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Date.MinValue, 0)
            Dim cust As New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0)
            cinv.project = prj
            cinv.user = auser
            If prjStatus = "Recurring" Then
                chkbxRecurrentInvoice.Checked = True
            End If
            lblClientBalance.Text = cust.selectClientACBalance(1)
            ModMain.transType = "Supplementary"
            pnlBalance.Visible = True
            If cinv.checkinvoice_exist.Count > 0 Then
                If MsgBox("There is an invoice for this customer,this is a supplementary invoice. Continue? ", vbYesNo + vbQuestion, "Invoice Exists") = MsgBoxResult.Yes Then
                    chkbxSupplementary.Checked = True
                    chkbxSupplementary.Enabled = False
                Else
                    Exit Sub
                End If
            Else
                chkbxSupplementary.Checked = False
                chkbxSupplementary.Enabled = True
            End If
            ' addclientinvoice returns the inserted invoice or Nothing. On Nothing the form is
            ' left unchanged.
            cinv = cinv.addclientinvoice
            If cinv Is Nothing Then
                Exit Sub
            Else
                invID = cinv.clientinvoiceid
                txtInvoiceNumber.Text = cinv.invoicenumber
                Me.Text = "Client Billing - [ " & prj.customer.name & " ]"
                btnAdd.Enabled = True
                ' invStarted makes lnkCreateInvoice ignore later clicks, so a second header cannot
                ' be created while this one is open.
                invStarted = True
                btnExit.Text = "&Cancel Invoice"
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Follows the same steps as CreateInvoice, with these differences. It always uses project
    ''' status "New". It does not change the pay date or the recurring box. It does not set
    ''' invStarted.
    ''' </summary>
    Private Sub CreateInvoiceRecurring()
        Try
            prj = New project(prjID, "", "", "", "New", "", New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0), Nothing, Date.MinValue, Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, "", Date.MinValue, Date.MinValue, 1, "YEAR", "", 0, "")
            Dim cinv As New commodityinvoice(0, 0, Nothing, Nothing, "", Date.MinValue, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Date.MinValue, 0)
            Dim cust As New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0)
            cinv.project = prj
            cinv.user = auser
            lblClientBalance.Text = cust.selectClientACBalance(1)
            ModMain.transType = "Supplementary"
            pnlBalance.Visible = True
            If cinv.checkinvoice_exist.Count > 0 Then
                If MsgBox("This will create an invoice for the client. Continue? ", vbYesNo + vbQuestion, "Invoice Exists") = MsgBoxResult.Yes Then
                    chkbxSupplementary.Checked = True
                    chkbxSupplementary.Enabled = False
                Else
                    Exit Sub
                End If
            Else
                chkbxSupplementary.Checked = False
                chkbxSupplementary.Enabled = True
            End If
            cinv = cinv.addclientinvoice
            If cinv Is Nothing Then
                Exit Sub
            Else
                invID = cinv.clientinvoiceid
                txtInvoiceNumber.Text = cinv.invoicenumber
                Me.Text = "Client Billing - [ " & prj.customer.name & " ]"
                btnAdd.Enabled = True
                btnExit.Text = "&Cancel Invoice"
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the charge maintenance dialog modally.
    ''' </summary>
    Private Sub btnCharges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCharges.Click
        Try
            Dim frmAddCharges As New UIAddcharges
            frmAddCharges.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Reloads the charge list each time the combo is clicked, so charges added through
    ''' btnCharges_Click appear.
    ''' </summary>
    Private Sub cboChargeDescription_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.Click
        Try
            loadcharges()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Switches the form to estimate mode and enables saving.
    ''' </summary>
    Private Sub lnkEstimates_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEstimates.LinkClicked
        Try
            lnkEstimates.Visible = False
            pnlUsingEstimate.Visible = True
            btnFinalOK.Enabled = True
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Also runs when chkbxRates changes. Either way it stores curID and CurrencyRate, which
    ''' btnFinalOK_Click uses to convert amounts. When the box is ticked, the charge list is
    ''' replaced by the rate charges for that currency. Unticking leaves the current list in place.
    ''' </summary>
    Private Sub cboCurrency_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectionChangeCommitted, chkbxRates.CheckedChanged
        Try
            curID = DirectCast(Me.cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
            CurrencyRate = DirectCast(Me.cboCurrency.SelectedItem, freightcurrency).exchangerate
            lblCurr1.Text = DirectCast(Me.cboCurrency.SelectedItem, freightcurrency).currencysymbol
            If chkbxRates.Checked = True Then
                Dim vrate As New charge(0, "", "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                vrate.RateCurrency = New freightcurrency(curID, "", 0, "", Nothing, Date.MinValue, "", "")
                Dim lrates As ArrayList = vrate.selectRateChargesbyCurrency
                Me.cboChargeDescription.Items.Clear()
                For Each itm As charge In lrates
                    Me.cboChargeDescription.Items.Add(itm)
                Next
                cboChargeDescription.DisplayMember = "chargecombo"
                cboChargeDescription.ValueMember = "ChargeId"
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets the amount to rate times quantity. An empty or non-numeric box throws, and the amount
    ''' is left unchanged.
    ''' </summary>
    Private Sub txtQty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged
        Try
            txtAmount.Text = CDec(txtChargeRate.Text) * CDec(txtQty.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the currency converter dialog modally.
    ''' </summary>
    Private Sub lnkConvertor_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        UIConvertor.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the client form for clID so the client's balance can be set.
    ''' </summary>
    Private Sub lnkSetBalance_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkSetBalance.LinkClicked
        Dim f As New AddClients(clID)
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Finds the project for the typed job number and loads its client and description. The
    ''' create-invoice link is shown only when a project is found.
    ''' </summary>
    Private Sub btnProjectNoOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProjectNoOK.Click
        Try
            Dim proj As New project(0, "", "", "", "New", "", Nothing, Nothing, Date.MinValue, Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, "", Date.MinValue, Date.MinValue, 1, "YEAR", "", 0, "")
            proj = proj.selectprojectClientByJobNumber(txtProjectNo.Text)
            If Not proj Is Nothing Then
                clID = proj.customer.clientid
                prjID = proj.projectid
                lblCustomerName.Text = proj.customer.name
                txtProjectDesc.Text = proj.projectDescription
                lnkCreateInvoice.Visible = True
            Else
                lnkCreateInvoice.Visible = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Creates an invoice only if none is already in progress.
    ''' </summary>
    Private Sub lnkCreateInvoice_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkCreateInvoice.LinkClicked
        If invStarted = True Then

        Else
            CreateInvoice()
        End If
    End Sub

    ''' <summary>
    ''' Fills in a missing rate from the amount. A rate of 0 becomes 1, an empty quantity becomes 1,
    ''' and a rate of 1 is then replaced by amount divided by quantity. For example, amount 50 with
    ''' rate 0 and no quantity gives rate 50 and quantity 1. A quantity of 0 throws on the division,
    ''' and the exception is ignored.
    ''' </summary>
    Private Sub txtAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged
        Try
            If CDec(txtChargeRate.Text) = 0 Then
                txtChargeRate.Text = 1
            End If
            If txtQty.Text = "" Then
                txtQty.Text = 1
            End If
            If CDec(txtChargeRate.Text) = 1 Then
                ' Writing the rate fires txtChargeRate_TextChanged, which rewrites the amount and
                ' calls this handler again. The loop ends because the rate is no longer 1, unless
                ' amount divided by quantity is exactly 1.
                txtChargeRate.Text = CDec(txtAmount.Text) / CDec(txtQty.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets the amount to rate times quantity. The new amount in turn fires txtAmount_TextChanged.
    ''' </summary>
    Private Sub txtChargeRate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChargeRate.TextChanged
        Try
            txtAmount.Text = CDec(txtChargeRate.Text) * CDec(txtQty.Text)
        Catch ex As Exception

        End Try
    End Sub

End Class
