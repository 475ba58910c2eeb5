' Drives the customer and house side of a multi-currency client invoice form, together with the
' charge entry boxes. A house is picked from lvCustomers, cboHseBL or lvClearingBilling. pickHouse
' or GetLvInvoiceObject then copy its IDs, consignee name and bill of lading into form fields
' (_hseID, _clID, clName, HBL). selectClient reads those fields to create the invoice header. Once
' that succeeds, flagSelect and btnAdd.Enabled stop further house picks. Choosing a currency or
' tax table sets curID, CurrencyRate and taxTableID and reloads the lists that depend on them.
Imports LansaVex
Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports FontAwesome.Sharp

Partial Public Class frmClientInvoiceMCurrency
    Inherits Form

    Private Async Function GetLvInvoiceObject() As Task(Of String)
        Try
            ' Await resumes on the captured WinForms UI context, so the loop below can set label
            ' text directly.
            Await System.Threading.Tasks.Task.Delay(10)
            ' With several rows selected, the last row's consignee and bill of lading win.
            ' With none selected, the previous values stay.
            For Each pkx As LansaVex.package In lvClearingBilling.SelectedObjects
                With pkx
                    Dim pk = pkx
                    _clID = pkx.norrarix.consignee.clientid
                    _hseID = pk.norrarix.norrarixid
                    clName = pk.norrarix.consignee.name
                    HBL = pk.norrarix.billoflading
                    lblHseBL.Text = pk.norrarix.billoflading
                    lblClientName.Text = pk.norrarix.consignee.name
                End With
            Next
            ' The caller only goes on when it gets "OK". Any exception returns its message
            ' instead, so the click handler stops without showing anything.
            Return "OK"
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Private Async Sub lvClearingBilling_Click(sender As Object, e As EventArgs) Handles lvClearingBilling.Click
        ' Awaited so the selected shipment's IDs are set before the discharge details load.
        If Await GetLvInvoiceObject() <> "OK" Then Exit Sub
        ' This is reached only when the selected row's IDs were read without an exception.
        Call LoadPortCallDischarge()
    End Sub

    Private Sub btnCharges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCharges.Click
        Try
            Dim frmCharges As New UIAddcharges
            frmCharges.ShowDialog()
            ' Runs after the modal dialog closes, so it sees whatever charges were added there.
            loadcharges()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnCurRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurRate.Click
        Try
            UIManageCurrency.ShowDialog()
            ' Currencies are reloaded before charges, both after the currency dialog has closed.
            loadcurrencies()
            loadcharges()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lists the houses waiting for an invoice: customer name and house bill of lading, with the
    ''' house in the Tag.
    ''' </summary>
    Private Sub btnNewCustomers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewCustomers.Click
        Try
            Dim hse As New norrarix
            Dim houses As ArrayList = hse.selectInvoiceCustomers()
            ' The list is cleared before the Nothing check, so a Nothing result leaves the list
            ' empty rather than showing the old rows.
            lvCustomers.Items.Clear()
            If houses Is Nothing Then Exit Sub
            For Each h As norrarix In houses
                Dim lst As New ListViewItem(h.consignee.name)
                lst.SubItems.Add(h.billoflading)
                ' lvCustomers_Click reads the house object back from this Tag with TryCast.
                lst.Tag = h
                lvCustomers.Items.Add(lst)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The currency, its rate and symbol follow the chosen currency; the charges and tax tables of
    ''' that currency are then loaded.
    ''' </summary>
    Private Sub cboCurrency_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectionChangeCommitted, cboCurrency.SelectedIndexChanged, chkbxRates.CheckedChanged
        Try
            ' The handler also runs on chkbxRates.CheckedChanged, so ticking that box reloads
            ' charges and tax tables for the current currency. An empty combo text skips
            ' everything, and a failed cast is swallowed.
            If cboCurrency.Text.Length > 0 Then
                ' curID is later used by selectClient for the client balance and here by
                ' loadAccountsReceivable.
                curID = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
                CurrencyRate = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
                lblCurr1.Text = CType(cboCurrency.SelectedItem, freightcurrency).currencysymbol
                loadcharges()
                loadTaxTables()
                lb.loadAccountsReceivable(cboAccountsReceivable, curID)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim fDate, tDate As DateTime
            ' The cases must match the combo's item text exactly. Any other text exits without
            ' touching the pickers.
            Select Case cboDate.Text
                Case "Today"
                    fDate = Now.Date
                    tDate = Now.Date
                Case "This month"
                    fDate = New Date(Now.Year, Now.Month, 1)
                    ' DaysInMonth gives the last day, for example day 30 in a 30-day month.
                    tDate = New Date(Now.Year, Now.Month, DateTime.DaysInMonth(Now.Year, Now.Month))
                Case "This month to date"
                    fDate = New Date(Now.Year, Now.Month, 1)
                    tDate = Date.Today
                Case "Yesterday"
                    fDate = Now.Date.AddDays(-1)
                    tDate = fDate
                Case "Last month"
                    ' AddMonths(-1) crosses the year boundary, so in January this gives December 1
                    ' of the previous year. tDate becomes the last day of that month.
                    fDate = New Date(Now.Year, Now.Month, 1).AddMonths(-1)
                    tDate = fDate.AddMonths(1).AddDays(-1)
                Case Else
                    Exit Sub
            End Select
            dtpFrom.Value = fDate
            dtpTo.Value = tDate
            selectBillLadingbyETAPeriod()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Picking a house starts its invoice. Once an invoice is started (btnAdd enabled), later
    ''' changes of the combo are ignored.
    ''' </summary>
    Private Sub cboHseBL_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHseBL.SelectionChangeCommitted, cboHseBL.SelectedIndexChanged
        If btnAdd.Enabled = True Then
            Exit Sub
        End If
        Try
            ' TryCast gives Nothing when no item is selected or the item is not a norrarix, and
            ' the handler then exits.
            Dim hse As norrarix = TryCast(cboHseBL.SelectedItem, norrarix)
            If hse Is Nothing Then Exit Sub
            pickHouse(hse)
            Cursor.Current = Cursors.WaitCursor
            ' selectClient sets flagSelect on success, so a repeated event does not create a
            ' second header.
            If flagSelect = False Then
                selectClient()
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub

    Private Sub pickHouse(ByVal hse As norrarix)
        _hseID = hse.norrarixid
        _clID = hse.consignee.clientid
        clName = hse.consignee.name
        HBL = hse.billoflading
        lblClientName.Text = clName
        ' When the house has no ocean master, omid keeps its previous value.
        If hse.oceanmaster IsNot Nothing Then omid = hse.oceanmaster.oceanmasterid
    End Sub

    ''' <summary>
    ''' Creates the invoice header for house _hseID and client _clID, so the invoice number shown
    ''' comes from the store, and readies the form for charge lines.
    ''' </summary>
    Private Sub selectClient()
        Try
            ' _clID, clName, _hseID and HBL must already be set by pickHouse or
            ' GetLvInvoiceObject.
            Dim cl As New client(_clID, clName)
            Dim clinvoice As New clientinvoice
            clinvoice.client = cl
            clinvoice.norrarix = New norrarix(_hseID, cl, "", Nothing, HBL)
            clinvoice.user = auser
            hseBL1 = HBL
            ' The balance is read in currency curID, so the currency chosen before this call
            ' decides the figure shown.
            lblClientBalance.Text = cl.selectClientACBalance(curID)
            pnlBalance.Visible = True
            ' The existence check runs before the new header is added. A non-empty result forces
            ' the supplementary flag on and locks it.
            If clinvoice.checkinvoice_exist.Count > 0 Then
                MsgBox("There is an invoice for this customer,this is a supplementary invoice (Debit Note).", vbInformation, "Invoice Exists")
                chkbxSupplementary.Checked = True
                chkbxSupplementary.Enabled = False
            Else
                chkbxSupplementary.Checked = False
                chkbxSupplementary.Enabled = True
            End If
            clinvoice = clinvoice.addclientinvoice(False)
            ' A Nothing result leaves flagSelect False and btnAdd disabled, so another house can
            ' still be picked.
            If clinvoice Is Nothing Then Exit Sub

            InvoiceID = clinvoice.clientinvoiceid
            txtInvoiceNumber.Text = clinvoice.invoicenumber
            Me.Text = "Client Billing - [ " & clName & " ]"
            ' From here on, lvCustomers and cboHseBL ignore further selections until the form is
            ' reset.
            flagSelect = True
            estimate()
            btnAdd.Enabled = True
            btnAdd.Focus()
            btnExit.Text = "&Cancel Invoice"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboTaxTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTaxTable.Click
        ' Every click reloads the tax table list.
        loadTaxTables()
    End Sub

    ''' <summary>
    ''' taxTableID follows the chosen table and is used by the next calc_tax.
    ''' </summary>
    Private Sub cboTaxTable_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTaxTable.SelectionChangeCommitted, cboTaxTable.SelectedIndexChanged
        Try
            If cboTaxTable.Text.Length > 0 Then
                taxTableID = CType(cboTaxTable.SelectedItem, taxtable).taxTableID
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkConvertor_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkConvertor.LinkClicked
        UIConvertor.ShowDialog()
    End Sub

    Private Sub lnkEstimates_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEstimates.LinkClicked
        ' Hiding the link afterwards prevents the estimate details from being loaded a second
        ' time.
        loadestimatedetails()
        lnkEstimates.Visible = False
        pnlUsingEstimate.Visible = True
        Me.btnFinalOK.Enabled = True
    End Sub

    Private Sub lnkNewBL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewBL.LinkClicked
        Dim newentry As New NewEntry
        newentry.ShowDialog()
    End Sub

    Private Sub lnkSetBalance_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkSetBalance.LinkClicked
        Dim addClientForm As New AddClients(_clID)
        addClientForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The clicked row's house becomes the one to bill; the double-click then creates its invoice.
    ''' </summary>
    Private Sub lvCustomers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCustomers.Click, lvCustomers.SelectedIndexChanged
        ' flagSelect blocks switching houses once an invoice header exists.
        If lvCustomers.SelectedItems.Count = 0 Or flagSelect Then Exit Sub
        Dim hse As norrarix = TryCast(lvCustomers.SelectedItems(0).Tag, norrarix)
        If hse Is Nothing Then Exit Sub
        pickHouse(hse)
    End Sub

    Private Sub lvCustomers_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCustomers.DoubleClick
        If lvCustomers.SelectedItems.Count = 0 Or flagSelect Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        ' The click logic runs first, so the house fields are set even if no separate Click
        ' arrived before the double-click.
        lvCustomers_Click(sender, e)
        selectClient()
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' A typed amount with no rate sets the rate to amount / quantity.
    ''' </summary>
    Private Sub txtAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged
        Try
            ' An empty or zero rate becomes 1, and an empty quantity becomes 1. Each assignment to
            ' txtChargeRate or txtQty raises txtChargeRate_TextChanged, which rewrites txtAmount
            ' and so re-enters this handler.
            If CDec(IIf(txtChargeRate.Text = "", 0, txtChargeRate.Text)) = 0 Then txtChargeRate.Text = 1
            If txtQty.Text = "" Then txtQty.Text = 1
            If CDec(txtChargeRate.Text) = 1 Then txtChargeRate.Text = CDec(IIf(txtAmount.Text = "", 1, txtAmount.Text)) / CDec(txtQty.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Amount is rate times quantity, whichever of the two changes.
    ''' </summary>
    Private Sub txtChargeRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChargeRate.TextChanged, txtQty.TextChanged
        Try
            ' Empty boxes count as 0, for example rate 12.5 and qty 4 give 50. Non-numeric text
            ' throws and is swallowed, which leaves the old amount.
            txtAmount.Text = CDec(IIf(txtChargeRate.Text = "", 0, txtChargeRate.Text)) * CDec(IIf(txtQty.Text = "", 0, txtQty.Text))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtMasterBillofLading_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMasterBillofLading.KeyUp
        ' Pressing Enter in the master bill of lading box acts as a click on btnOK.
        If e.KeyCode = Keys.Enter Then btnOK.PerformClick()
    End Sub
End Class
