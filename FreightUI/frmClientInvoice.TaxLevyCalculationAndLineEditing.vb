' Computes tax and levy figures for the charge being edited on the client invoice form, and
' handles the charge picker, the list of invoice lines and the dual-purpose Cancel/Delete button.
' Each calculation loads the entries of the tax table named by taxTableID and splits them by their
' Levy flag. Results go into form fields (tottax, totLevy, expAmount, TotalInclusiveAmount)
' instead of being returned. taxTableID is set when a charge is chosen in cboChargeDescription, so
' the calculations depend on that selection coming first. Clicking a list row loads it into the
' edit controls, and the delete handler removes it and recalculates totals. Most errors are caught
' and discarded without a message, so fields can keep partial values.
Imports LansaVex

Partial Public Class frmClientInvoice
    Inherits System.Windows.Forms.Form

    'vat tax net level stuff

    Private Sub calc_tax(ByVal amt As Decimal)
        Try
            ' Adds the non-levy (tax) entries on top of an exclusive amount. Each entry adds amt
            ' times its rate, and the running total is rounded to 2 places after each addition.
            ' Example: amt 200 with rates 0.15 and 0.02 gives 30, then 34. An empty table leaves
            ' tottax at 0, and an error leaves it at the last partial sum.
            tottax = 0
            Dim taxEntry As New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            taxEntry.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim taxarray As ArrayList = taxEntry.selecttaxTableEntry()
            Dim tx As taxTableEntry
            For Each tx In taxarray
                Dim trans As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                ' The Levy flag is the only thing that separates tax entries from levy entries in
                ' all five routines.
                If tx.Levy = False Then
                    tottax = Math.Round((tottax + (amt * tx.taxValue)), 2)

                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub calc_Levy(ByVal amt As Decimal)
        Try
            ' This clears tottax as well as totLevy, so calling it after calc_tax wipes the tax
            ' figure; the call order matters when both are needed.
            tottax = 0
            totLevy = 0
            Dim taxEntry As New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            taxEntry.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim taxarray As ArrayList = taxEntry.selecttaxTableEntry()
            Dim tx As taxTableEntry
            For Each tx In taxarray
                Dim trans As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                If tx.Levy = True Then
                    ' Only entries flagged Levy count here, mirroring calc_tax, with the same
                    ' rounding of the running total.
                    totLevy = Math.Round((totLevy + (amt * tx.taxValue)), 2)
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub inc_calc_tax(ByVal amt As Decimal)
        Try
            ' Treats amt as tax-inclusive and backs out the exclusive amount. The non-levy rates
            ' are summed into one rate, expAmount is amt / (1 + Rate) rounded to 2 places, and
            ' tottax is the remainder. Example: amt 115 with rates 0.10 and 0.05 gives Rate 0.15,
            ' expAmount 100 and tottax 15.
            tottax = 0
            Dim Rate As Decimal = 0
            Dim taxEntry As New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            taxEntry.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim taxarray As ArrayList = taxEntry.selecttaxTableEntry()
            Dim tx As taxTableEntry
            For Each tx In taxarray
                Dim trans As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                ' trans was built with the form's taxTableID, so when that ID is 0 every entry's
                ' rate is zeroed, which leaves Rate at 0, expAmount equal to amt and no tax.
                If trans.taxTable.taxTableID = 0 Then
                    tx.taxValue = 0
                End If
                If tx.Levy = False Then
                    Rate = Rate + tx.taxValue
                End If

            Next
            expAmount = Math.Round((amt / (1 + Rate)), 2)
            ' Taking the difference instead of multiplying keeps expAmount plus tottax exactly
            ' equal to amt after rounding.
            tottax = amt - expAmount

        Catch ex As Exception

        End Try

    End Sub

    Private Sub inc_calc_Levy(ByVal amt As Decimal)
        Try
            ' Same back-out as inc_calc_tax, but over levy entries and into totLevy; it also
            ' zeroes tottax. Example: amt 102 with one levy at 0.02 gives expAmount 100 and
            ' totLevy 2.
            tottax = 0
            totLevy = 0
            Dim Rate As Decimal = 0
            Dim taxEntry As New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            taxEntry.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim taxarray As ArrayList = taxEntry.selecttaxTableEntry()
            Dim tx As taxTableEntry
            For Each tx In taxarray
                Dim trans As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                If trans.taxTable.taxTableID = 0 Then
                    tx.taxValue = 0
                End If
                If tx.Levy = True Then
                    Rate = Rate + tx.taxValue
                End If

            Next
            ' expAmount is overwritten here, so after inc_calc_tax followed by inc_calc_Levy it
            ' holds the levy-based exclusive amount.
            expAmount = Math.Round((amt / (1 + Rate)), 2)
            totLevy = amt - expAmount

        Catch ex As Exception

        End Try

    End Sub
    Private Sub calc_Inclusive_Amt(ByVal amt As Decimal)
        Try
            ' tottax and totLevy are reset but not set again below; only TotalInclusiveAmount
            ' receives a result.
            tottax = 0
            totLevy = 0
            TotalInclusiveAmount = 0
            Dim Rate As Decimal = 0
            Dim RateLevy As Decimal = 0
            Dim taxEntry As New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            taxEntry.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim taxarray As ArrayList = taxEntry.selecttaxTableEntry()
            Dim tx As taxTableEntry
            For Each tx In taxarray
                Dim trans As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                If trans.taxTable.taxTableID = 0 Then
                    tx.taxValue = 0
                End If
                If tx.Levy = True Then
                    RateLevy = RateLevy + tx.taxValue
                End If
                If tx.Levy = False Then
                    Rate = Rate + tx.taxValue
                End If
            Next
            ' The denominator equals (1 + Rate) times (1 + RateLevy), so levy and tax compound on
            ' each other, and the result is rounded to 3 places instead of 2. Example: amt 126.5
            ' with Rate 0.15 and RateLevy 0.1 gives 1.265 and 100.000.
            TotalInclusiveAmount = Math.Round((amt / (1 + Rate + (RateLevy * Rate) + RateLevy)), 3)

        Catch ex As Exception

        End Try

    End Sub


    Private Sub cboChargeDescription_SelectionChangeCommitted(ByVal sender As Object,
ByVal e As System.EventArgs) Handles cboChargeDescription.SelectionChangeCommitted
        Try
            ' Only the ID, name and type of the selected charge are copied. If SelectedItem is not
            ' a charge, the cast fails and the handler exits with the fields unchanged.
            Dim ccharge As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, CType(cboChargeDescription.SelectedItem, charge).chargename, CType(cboChargeDescription.SelectedItem, charge).type, 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
            lblChargeId.Text = ccharge.chargeid
            chargetype = ccharge.type
            chargeName = ccharge.chargename
        Catch ex As Exception

        End Try

    End Sub
    Private Sub cboChargeDescription_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.SelectedIndexChanged
        Try
            Dim wht As New charge(Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
            ' The new charge carries the selected item's ID, name, type, rate, account item and
            ' account, so its selectwhtPercent call further down runs on that data.
            Dim ccharge As New charge(CInt(CType(cboChargeDescription.SelectedItem, charge).chargeid), CType(cboChargeDescription.SelectedItem, charge).chargename, _
                                       CType(cboChargeDescription.SelectedItem, charge).type, 0, CType(cboChargeDescription.SelectedItem, charge).chargeRate, Nothing, 0, Nothing, Nothing, New accountItem(CType(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemId, "", "", 0, Nothing, ""), New account(CType(cboChargeDescription.SelectedItem, charge).Account.accountId, "", "", 0, Nothing, Nothing, "", "", 0, 0, New Date, "", "", ""), "", "", Nothing, 0, Nothing, "", False, Nothing)
            lblChargeId.Text = ccharge.chargeid
            chargetype = ccharge.type
            chargeName = ccharge.chargename
            ' Only a rate above 1 is copied into txtAmount as the default amount; a rate of 1 or
            ' less leaves txtAmount as it was.
            If ccharge.chargeRate > 1 Then
                txtAmount.Text = ccharge.chargeRate
            End If


            accId = CType(cboChargeDescription.SelectedItem, charge).Account.accountId
            accItemId = CType(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemId
            taxable = CType(cboChargeDescription.SelectedItem, charge).taxable


            accName = CType(cboChargeDescription.SelectedItem, charge).Account.accountName

            'get taxtable off of the selected charge
            If Math.Abs(taxable) = 1 Then
                ' A taxable flag of 1 or -1 takes the charge's own tax table, and any other value
                ' falls back to table 1.
                taxTableID = CType(cboChargeDescription.SelectedItem, charge).taxTable.taxTableID
            Else
                taxTableID = 1

            End If

            ' taxTableID must be set before this call and before any of the tax routines run. If
            ' building the expense detail that follows throws, for instance when lblChargeId is
            ' not numeric, the withholding step is skipped and chkbxWHT1 keeps its earlier state.
            taxtableName()

            'to get charge id, commission, description, amuont and charge type
            Dim expDetail As New masterexpensesdetail(0, 0, New masterexpenses(0, 0, New OceanMaster(omid, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", 0, Nothing), New charge(CInt(lblChargeId.Text), "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing), Nothing, "", Nothing)
            ' Other charge types clear the checkbox and whtaxPercent.
            If chargetype = "c" Then
                ' When no withholding record is found, the box is unchecked but whtaxPercent keeps
                ' its earlier value.
                wht = ccharge.selectwhtPercent()
                If wht IsNot Nothing Then
                    whtaxPercent = wht.wihtax
                    chkbxWHT1.Checked = True
                Else
                    chkbxWHT1.Checked = False
                End If
            Else
                chkbxWHT1.Checked = False
                whtaxPercent = 0
            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        'if user selects add then this button is used to cancel the edit or add
        Try
            ' The caption selects the mode: "&Cancel" abandons an add and hands control back to
            ' the list, and "&Delete" removes the selected line. Any other caption does nothing.
            If btnDelete.Text = "&Cancel" Then
                Me.pnlCharges1.Enabled = False
                lvResults.Enabled = True
                Me.btnAdd.Text = "&Add"
                Me.btnAdd.Enabled = True
                Me.btnDelete.Enabled = False
            ElseIf btnDelete.Text = "&Delete" Then
                '***Used to delete from database and stuff****
                Dim removeRow As Boolean = Not Editing
                ' An edited row came from the database, so it needs confirmation and a database
                ' delete. An unsaved row is removed from the list straight away without asking,
                ' and answering No leaves everything as it was.
                If Editing = True Then
                    If MsgBox("Are you sure you want to delete the selected invoice detail", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                        Try

                            Dim invdelete As New invoicedetail(invdetailID, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing)
                            ' The row is removed only when the call returns 1; on a failure the
                            ' call shows its own message and the row stays.
                            If invdelete.deleteinvoicedetail() = 1 Then
                                MsgBox("Deleted", MsgBoxStyle.Information, "")
                                removeRow = True
                            End If
                        Catch ex As Exception
                            ' A thrown error is shown to the user and removeRow stays False, so
                            ' the row remains in the list.
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
                        End Try


                    End If

                End If
                ' This runs only when the row is unsaved or its database delete took place.
                ' If nothing is selected, it throws, the outer catch ends the handler, and the
                ' totals are not recalculated.
                If removeRow Then
                    lvResults.SelectedItems(0).Remove()
                    ' Totals are recomputed after the row is gone so they cover only the remaining
                    ' lines, and then the withholding label and whtax are reset to 0.
                    calc_total_amounttax()
                    Me.lblWHT1.Text = 0
                    whtax = 0
                    Me.btnAdd.Text = "&Add"
                    Me.pnlCharges1.Enabled = False
                    ' The caption returns to Cancel while the button stays enabled, so the next
                    ' click runs the cancel branch.
                    Me.btnDelete.Text = "&Cancel"
                End If


            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        'this one opens the selected event on the list view for possible updating
        'the add is converted to editing. cancel cannot work on the edit 
        'delete can be used in place of cancel

        btnDelete.Text = "&Delete"
        ' The captions change before the Try, so they switch even when no row is selected and the
        ' loading below fails.
        btnAdd.Text = "&Edit"
        Me.btnDelete.Enabled = True
        Try

            ' Columns read here: 0 is the description, 1 the amount, 6 the house ID, 7 the charge
            ' ID, 10 the details and 12 the invoice detail ID. Columns 1, 6, 7 and 12 must parse
            ' as numbers, and a failure stops the loading partway, leaving the earlier fields set.
            Dim item As ListViewItem = Me.lvResults.SelectedItems(0)
            cboChargeDescription.Text = item.Text()
            txtAmount.Text = item.SubItems(1).Text
            ' oldAmt and OldChargeID keep the row's original values separately from the editable
            ' controls.
            oldAmt = CDec(item.SubItems(1).Text)
            lblChargeId.Text = item.SubItems(7).Text
            OldChargeID = CInt(item.SubItems(7).Text)
            OceanhseID = CInt(item.SubItems(6).Text)
            _hseid = CInt(item.SubItems(6).Text)
            txtDetails.Text = item.SubItems(10).Text
            ' invdetailID is the key btnDelete_Click passes to the database delete.
            invdetailID = CInt(item.SubItems(12).Text)
            item = Nothing


        Catch ex As Exception

        End Try

    End Sub


End Class
