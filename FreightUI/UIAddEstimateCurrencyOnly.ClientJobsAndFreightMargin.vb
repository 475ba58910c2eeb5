' Drives the part of the estimate form where the user picks a job from lvClearingBilling and gets
' a new estimate for it, along with the bank-charge, freight-margin and line-ordering controls. A
' single click copies the selected package's consignee id, name, norrarix id and bill of lading
' into the shared fields _clID, clName, _hseID and HBL, and selectClient later builds the estimate
' from them. The list is filled either with estimate customers or with the current jobs of the
' client chosen in cboClient, and that choice also overwrites _clID. flagSelect records whether an
' estimate is open, so a double click while one is open cancels it through btnExit before building
' the next.
Imports LansaVex
Imports Stimulsoft.Controls
Partial Public Class UIAddEstimateCurrencyOnly
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the estimate from _clID, clName, _hseID and HBL, which the list click sets.
    ''' flagSelect and the add button change only when addestimate returns an estimate. Any
    ''' exception is shown to the user and leaves the form as it was.
    ''' </summary>
    Private Sub selectClient()
        Try
            Dim tXchargeRate As Decimal = 0
            Dim passclient As client = New client(_clID, clName)
            ' Two optional constructor arguments are skipped and HBL is passed by position as the
            ' bill of lading.
            Dim hse As norrarix = New norrarix(_hseID, passclient, , , HBL)
            lblOceanhseId.Text = hse.norrarixid

            ' _hseID takes the id reported by the norrarix object, so later code uses that rather
            ' than the value read from the list.
            _hseID = hse.norrarixid
            hseBL1 = hse.billoflading

            'get the ocean master'
            Dim reshse As norrarix = New norrarix
            ' The house is fetched again by its bill of lading so its ocean master can be read;
            ' omid keeps that master's id for the rest of the form.
            reshse = reshse.selectHouseByHseLading(hse.billoflading)
            ' selectHouseByHseLading has already shown its own error when it returns Nothing.
            If reshse Is Nothing Then Exit Sub
            Dim pasMaster As OceanMaster = New OceanMaster
            pasMaster = reshse.oceanmaster
            omid = pasMaster.oceanmasterid

            Dim estimate As estimate = New estimate
            ' The estimate is billed to the house's consignee, not to the client built from _clID
            ' above, and _clID is then moved to that consignee's id.
            Dim newCurClient As client = New client(hse.consignee.clientid, hse.consignee.name)

            estimate.client = newCurClient
            estimate.norrarix = hse
            estimate.user = auser
            _clID = newCurClient.clientid

            ' addestimate hands back an estimate or Nothing; on Nothing no estimate number appears
            ' and flagSelect stays False.
            estimate = estimate.addestimate
            If Not estimate Is Nothing Then
                estimateID = estimate.estimateid
                txtEstimateNumber.Text = estimate.estimateid
                Me.Text = "Client Billing - [ " & hse.consignee.name & " ]"
                flagSelect = True
                btnAdd.Enabled = True
                btnAdd.Focus()
                btnExit.Text = "&Cancel estimate"

                Cursor.Current = Cursors.Default

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnCurRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurRate.Click
        Try
            ' The currency dialog is modal, so currencies and charges are reloaded only after it
            ' closes.
            UIManageCurrency.ShowDialog()
            loadcurrencies()
            loadcharges()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboTaxTable_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboTaxTable.SelectedIndexChanged
        Try
            ' An empty selection makes res Nothing, so reading taxTableID throws into the Catch
            ' and the previous taxTableID is kept.
            Dim res As taxtable = CType(cboTaxTable.SelectedItem, taxtable)
            taxTableID = res.taxTableID
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnEstimateJobs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstimateJobs.Click
        Try
            loadNewEstimateCustomers()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadNewEstimateCustomers()
        Try

            Dim delPack As New package
            ' SetObjects replaces every row in the list with the returned packages.
            Dim estm As ArrayList = delPack.selectEstimateInvoiceCustomers
            lvClearingBilling.SetObjects(estm)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvClearingBilling_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvClearingBilling.DoubleClick
        Try
            Cursor.Current = Cursors.WaitCursor
            ' With no estimate open one is made at once; otherwise the open one is cancelled
            ' through btnExit first.
            If flagSelect = False Then
                selectClient()
            Else
                ' The caption is reset before PerformClick, so btnExit's handler runs with the
                ' cancel caption showing.
                btnExit.Text = "&Cancel estimate"

                btnExit.PerformClick()
                ' The flag is cleared after the cancel so selectClient starts from the no-estimate
                ' state and sets it again only if the new estimate is created.
                flagSelect = False
                selectClient()
            End If

            Cursor.Current = Cursors.Default

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboClient.SelectedIndexChanged

        Try
            Dim client As client = CType(cboClient.SelectedItem, client)
            ' _clID must be set before the reload, because loadInvoiceCustomersByClient filters
            ' the jobs by it.
            _clID = client.clientid
            loadInvoiceCustomersByClient()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadInvoiceCustomersByClient()
        Try
            Dim delPack As New package
            Dim estm As ArrayList = delPack.selectCurrentJobsByClient(_clID)
            lvClearingBilling.SetObjects(estm)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadClients()
        Try
            Dim ld As New loadsticombos
            ld.loadAllclients(cboClient)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub chkbxAddBankCharges_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxAddBankCharges.CheckedChanged
        ' Checking calls selectBankChargeRate; unchecking only sets BankChargeRate to zero.
        If chkbxAddBankCharges.Checked = True Then
            selectBankChargeRate()

        Else
            BankChargeRate = 0

        End If
    End Sub
    Private Sub lnkBankChargeRate_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkBankChargeRate.LinkClicked
        ' selectBankChargeRate runs only after the modal AddTax dialog has closed.
        AddTax.ShowDialog()
        ' If the box is already checked, setting it again raises no CheckedChanged event, so
        ' selectBankChargeRate is called directly.
        If chkbxAddBankCharges.Checked = True Then
            selectBankChargeRate()
        Else
            chkbxAddBankCharges.Checked = True
        End If
    End Sub
    Private Sub cboChargeDescription_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cboChargeDescription.KeyUp
        ' Enter moves through the line entry in order: description, rate, quantity, then the add
        ' button.
        If e.KeyCode = Keys.Enter Then
            txtChargeRate.Focus()
        End If
    End Sub

    Private Sub txtChargeRate_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtChargeRate.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtQty.Focus()
        End If
    End Sub

    Private Sub txtQty_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtQty.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnAdd.PerformClick()
        End If
    End Sub


    Private Sub Label27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label27.Click

    End Sub

    Private Sub pnlMain_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlMain.Paint

    End Sub

    Private Sub txtFreightSelling_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFreightSelling.TextChanged
        ' Each of the three freight boxes recomputes the margin on every keystroke.
        FreightMargin()
    End Sub

    Private Sub FreightMargin()
        Try
            ' A blank box counts as zero, so selling 1500, buying 1200 and agent share 100 give
            ' 200; text CDec cannot read throws into the Catch and the label keeps its last value.
            lblFreightMargin.Text = If(txtFreightSelling.Text = "", 0D, CDec(txtFreightSelling.Text)) - If(txtFreightBuying.Text = "", 0D, CDec(txtFreightBuying.Text)) - If(txtAgentProfitShare.Text = "", 0D, CDec(txtAgentProfitShare.Text))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtAgentProfitShare_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAgentProfitShare.TextChanged
        FreightMargin()
    End Sub

    Private Sub txtFreightBuying_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFreightBuying.TextChanged
        FreightMargin()
    End Sub
    Private Sub MoveItemUp()
        ' Only the first selected row moves; e.g. the row at index 3 is removed and reinserted at
        ' index 2, and the top row stays where it is.
        If lvResults.SelectedItems.Count > 0 Then
            Dim selectedItm As ListViewItem
            selectedItm = lvResults.SelectedItems(0)
            Dim itemIndex As Integer = selectedItm.Index

            If itemIndex > 0 Then
                lvResults.Items.RemoveAt(itemIndex)
                lvResults.Items.Insert(itemIndex - 1, selectedItm)
                lvResults.Focus()
                ' Focus and selection are set again so the moved row stays highlighted and can be
                ' moved again at once.
                selectedItm.Selected = True

            End If
        End If
    End Sub
    Private Sub MoveItemDown()
        If lvResults.SelectedItems.Count > 0 Then

            Dim selectedItm As ListViewItem
            selectedItm = lvResults.SelectedItems(0)
            Dim itemIndex As Integer = selectedItm.Index

            ' The last row, at index Count - 1, is left in place; otherwise the row goes one index
            ' down.
            If itemIndex < lvResults.Items.Count - 1 Then
                lvResults.Items.RemoveAt(itemIndex)
                lvResults.Items.Insert(itemIndex + 1, selectedItm)
                lvResults.Focus()
                selectedItm.Selected = True

            End If
        End If
    End Sub
    Private Sub MoveUoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MoveUoToolStripMenuItem.Click
        MoveItemUp()
    End Sub
    Private Sub MoveDownToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MoveDownToolStripMenuItem.Click
        MoveItemDown()
    End Sub
    Private Sub cboHseBL_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboHseBL.SelectedIndexChanged

    End Sub
    Private Async Function GetLvInvoiceObject() As Threading.Tasks.Task(Of String)
        Try
            ' The short await yields before the selection is read.
            Await Threading.Tasks.Task.Delay(10)

            ' With several rows selected each pass overwrites the fields, so the last selected
            ' package is the one kept.
            For Each row As package In lvClearingBilling.SelectedObjects
                Dim pac As package = CType(row, package)
                _clID = pac.norrarix.consignee.clientid
                _hseID = pac.norrarix.norrarixid
                clName = pac.norrarix.consignee.name
                HBL = pac.norrarix.billoflading
            Next
            ' LoadPortCallDischarge runs only after the shared fields hold the new selection.
            LoadPortCallDischarge()
            Return "OK"
        Catch ex As Exception
            ' The function returns "OK" whether or not an exception occurred.
            Return "OK"
        End Try
    End Function
    Private Async Sub lvClearingBilling_Click(sender As Object, e As EventArgs) Handles lvClearingBilling.Click
        ' Awaiting keeps the click handler from finishing until the fields have been copied.
        Await GetLvInvoiceObject()
    End Sub

End Class
