' Handles the invoice form's list and combo events. Choosing a customer refills the project list,
' and clicking a project copies fixed columns of its row into form-level state such as prjID, the
' period settings and the dates. Double-click or Enter on a project starts an invoice only while
' invStarted is false. Picking terms sets termID and derives the pay date from the invoice date.
' Several handlers swallow exceptions, so an error partway leaves only the fields set before it.
Imports LansaVex

Partial Public Class UICommodityInvoice
    Inherits System.Windows.Forms.Form



    Private Sub lvProjects_Click(sender As Object, e As EventArgs) Handles lvProjects.Click

        Try
            ' SelectedItems(0) throws when nothing is selected, and the Catch absorbs it so the
            ' earlier project values stay.
            Dim lvi As ListViewItem = lvProjects.SelectedItems(0)

            ' Sub-item positions are fixed: 8 id, 4 status, 11 period unit, 10 period count, 12
            ' last invoice date, 9 due date; any column reorder must keep these in step.
            prjID = CInt(lvi.SubItems(8).Text)

            prjStatus = lvi.SubItems(4).Text

            cboPeriods.Text = lvi.SubItems(11).Text

            ' CDec throws on non-numeric text, as does a value outside the control's range, which
            ' skips the remaining assignments.
            nudNoOfPeriods.Value = CDec(lvi.SubItems(10).Text)

            lnkCreateInvoice.Visible = True

            lblLastInvoiceDate.Text = lvi.SubItems(12).Text

            lblDueDate.Text = lvi.SubItems(9).Text

            ' Compared as text, so only that exact string hides the billing-dates panel.
            If lblLastInvoiceDate.Text = "02/12/1970" Then
                pnlBillDates.Visible = False
            Else
                pnlBillDates.Visible = True
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvProjects_DoubleClick(sender As Object, e As EventArgs) Handles lvProjects.DoubleClick

        Try


            If Not invStarted Then
                CreateInvoice()
                ' CreateInvoice sets invStarted only once the header exists, so answering No or a
                ' failure lets the next double-click or Enter try again.
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lvProjects_KeyUp(sender As Object, e As KeyEventArgs) Handles lvProjects.KeyUp
        ' Arrow keys move the selection, so rerunning the click handler loads the newly selected
        ' row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvProjects_Click(sender, e)
        End If
        If e.KeyCode = Keys.Enter Then
            If Not invStarted Then
                CreateInvoice()
            End If
        End If
    End Sub

    Private Sub cboCustomers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCustomers.SelectedIndexChanged

    End Sub

    Private Sub chkbxRecurrentInvoice_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxRecurrentInvoice.CheckedChanged
        ' Checking sets one yearly period; unchecking leaves the values as they are.
        If chkbxRecurrentInvoice.Checked Then
            nudNoOfPeriods.Value = 1
            cboPeriods.Text = "YEAR"
        End If
    End Sub

    Private Sub cboCustomers_Click(sender As Object, e As EventArgs) Handles cboCustomers.Click
        loadCustomers()
    End Sub

    Private Sub cboTerms_Click(sender As Object, e As EventArgs) Handles cboTerms.Click

    End Sub

    Private Sub btnTerm_Click(sender As Object, e As EventArgs) Handles btnTerm.Click

    End Sub

    Private Sub cboTerms_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTerms.SelectedIndexChanged
        If cboTerms.Text.Length > 0 Then
            ' The selected item must be a clientinvoiceterm; there is no Try here, so anything
            ' else throws to the caller.
            termID = CType(cboTerms.SelectedItem, clientinvoiceterm).clientinvoicetermid

            If cboTerms.Text = "" Then

                dtpPayDate.Value = dtpInvoiceDate.Value.AddDays(30)

            Else

                ' For example, a 30-day term on an invoice date gives a pay date 30 days later.
                dtpPayDate.Value = dtpInvoiceDate.Value.AddDays(CType(cboTerms.SelectedItem, clientinvoiceterm).NoOfDays)

            End If
        End If


    End Sub

    Private Sub cboTaxTable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTaxTable.SelectedIndexChanged
        Try
            ' With the change-tax box unchecked, taxTableID keeps its earlier value.
            If chkbxChangeTax.Checked Then

                taxTableID = CType(cboTaxTable.SelectedItem, taxtable).taxTableID

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lnkShowExpenses_LinkClicked(sender As Object, e As EventArgs) Handles lnkShowExpenses.LinkClicked
        Try

            pnlUseExpenses.Visible = False
            pnlUsingExpenses.Visible = True
            ' Nothing in these handlers clears this flag once set.
            expensesInvoiced = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnTaxTable_Click(sender As Object, e As EventArgs) Handles btnTaxTable.Click
        AddTax.ShowDialog()
    End Sub

    Private Sub cboTaxTable_Click(sender As Object, e As EventArgs) Handles cboTaxTable.Click
        ' Reloading on each click keeps the list current when it opens.
        loadTaxTables()
    End Sub

    Private Sub cboCustomers_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCustomers.SelectionChangeCommitted
        ' The link is hidden because prjID may still belong to the previous customer until a new
        ' row is clicked.
        lnkCreateInvoice.Visible = False
        clID = CType(cboCustomers.SelectedItem, client).clientid
        fill_Listview3()
    End Sub
End Class
