' Manages the charge lines of a client estimate in the lvResults list view, where each row holds
' fourteen columns: name, rate, quantity, amount, levy, tax, total, client id, house id, charge
' id, charge type, tax table id, detail id and description. The btnAdd caption acts as the
' editor's state: Add opens the charge panel, Save computes the levy and then the tax on amount
' plus levy and adds or merges a row, and Edit and Update rework a row picked by clicking it.
' Picking a charge in cboChargeDescription fills the charge id, rate, tax table and withholding
' fields that the line methods read. Each add, update, delete and load ends in
' calc_total_amounttax, which rebuilds the estimate totals from the rows. Opening a stored
' estimate fills the same columns from its saved details.
Imports LansaVex
Imports System.Math

Partial Public Class UIAddEstimateCurrencyOnly
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Assembles a new estimate linked to the client _clID, the house _hseID and the user auser,
    ''' held in a local variable.
    ''' </summary>
    Public Sub firstSave()
        Dim estimate As New estimate
        Dim hse As New norrarix(_hseID)
        Dim client As client
        client = New client(_clID)
        estimate.client = client
        estimate.norrarix = hse
        estimate.user = auser
    End Sub


    ''' <summary>
    ''' The button's own caption is the state: Add leads to Save, and Edit leads to Update. While
    ''' the panel is open, btnDelete becomes Cancel.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                ' Zero marks the line as new rather than a stored detail; lvResults_Click sets a
                ' real id when a row is picked.
                estDetailID = 0
                pnlCharges.Enabled = True
                btnAdd.Text = "&Save"
                cboChargeDescription.Focus()
                btnDelete.Text = "&Cancel"
                btnDelete.Enabled = True
                ' The list and the header fields stay locked while a line is open, so the
                ' selection and the house cannot change under it.
                lvResults.Enabled = False
                cboHseBL.Enabled = False
                dtpETA.Enabled = False
                txtEstimateNumber.Enabled = False
                first_save = False
                txtQty.Text = 1
            Case "&Edit"
                pnlCharges.Enabled = True
                btnAdd.Text = "&Update"
                txtAmount.Focus()
                btnDelete.Text = "&Cancel"
                lvResults.Enabled = False
                cboHseBL.Enabled = False
                dtpETA.Enabled = False
            Case "&Update"
                updatedetail()
                btnAdd.Text = "&Add"
                txtAmount.Text = ""
                pnlCharges.Enabled = False
            Case "&Save"
                ' Only an empty amount is caught here. Non-numeric text fails inside
                ' addestimatedetails and is shown by the Catch below, which leaves the panel open
                ' in the Save state.
                If txtAmount.Text = "" Then
                    MsgBox("Please enter charge amount", , "Charge Amount")
                    Exit Sub
                End If

                Try
                    addestimatedetails()
                Catch ex As Exception
                    MsgBox(ex.Message, , "Charge Amount")
                    Exit Sub
                End Try
                pnlCharges.Enabled = False
                btnAdd.Text = "&Add"
                lvResults.Enabled = True
                txtAmount.Text = ""
                btnFinalOK.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Recomputes totLevy as amt times each levy entry of tax table taxTableID, rounding the
    ''' running sum to two places after each entry. It also resets tottax to zero, so calc_tax must
    ''' run after it. Example: amt 100 with one levy entry of 0.02 gives totLevy 2. On failure the
    ''' error is swallowed and totLevy keeps whatever was summed so far.
    ''' </summary>
    Private Sub calc_Levy(ByVal amt As Decimal)
        Try
            tottax = 0
            totLevy = 0
            Dim tableEntry As New taxTableEntry
            tableEntry.taxTable = New taxtable(taxTableID)
            Dim entryColl As ArrayList
            entryColl = tableEntry.selecttaxTableEntry

            For Each tblentry As taxTableEntry In entryColl
                Dim charge As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, , , CType(cboChargeDescription.SelectedItem, charge).taxable, , , , New taxtable(taxTableID))
                If tblentry.Levy = True Then
                    totLevy = Round(totLevy + (amt * tblentry.taxValue), 2)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the estimate totals from every row: column 3 is the amount, 4 the levy and 5 the
    ''' tax, and the grand total is their sum. An empty list gives zeros. One non-numeric cell
    ''' throws before any box is written, so the boxes keep their old values.
    ''' </summary>
    Private Sub calc_total_amounttax()
        Try
            Dim subTotal As Decimal = Nothing
            Dim subTax As Decimal = Nothing
            Dim subLevy As Decimal = Nothing
            Dim counter As Integer = 1
            For Each lvt As ListViewItem In lvResults.Items
                subTotal += CDec(lvt.SubItems(3).Text)
                subLevy += CDec(lvt.SubItems(4).Text)
                subTax += CDec(lvt.SubItems(5).Text)
            Next
            txtEstimateamount.Text = subTotal
            txtEstimateTax.Text = subTax
            txtLevy.Text = subLevy
            txtTotalEstimateAmount.Text = subTotal + subTax + subLevy

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies the edited amount, quantity and rate to the row of the selected charge. The row
    ''' built below is only a probe: ItemExist replaces lvt with the list's row holding the same
    ''' charge id, and nothing is added when no such row exists. Errors are swallowed.
    ''' </summary>
    Private Sub updatedetail()
        Try

            calc_tax(CType(txtAmount.Text, Decimal))
            Dim lvt As New ListViewItem(cboChargeDescription.Text)
            With lvt.SubItems
                .Add(txtChargeRate.Text)
                .Add(txtQty.Text)
                .Add(totLevy)
                .Add(tottax)
                .Add(CType(txtAmount.Text, Decimal) + CDec(tottax) + totLevy)
                .Add(_clID)
                .Add(_hseID)
                .Add(lblChargeId.Text)
                .Add(chargetype)
                .Add(taxTableID)
                .Add(estDetailID)
                .Add(txtDescription.Text)
            End With

            If ItemExist(lvt) Then
                lvt.SubItems(3).Text = CType(txtAmount.Text, Decimal)
                calc_Levy(CType(lvt.SubItems(3).Text, Decimal))
                ' Tax is charged on amount plus levy, so the levy must be computed first;
                ' calc_Levy also clears tottax, which this call then refills.
                calc_tax(CType(lvt.SubItems(3).Text, Decimal) + totLevy)
                lvt.SubItems(4).Text = totLevy

                lvt.SubItems(6).Text = CType(lvt.SubItems(3).Text, Decimal) + CDec(tottax) + totLevy
                lvt.SubItems(5).Text = tottax

                lvt.SubItems(9).Text = lblChargeId.Text
                lvt.SubItems(2).Text = CType(txtQty.Text, Decimal)
                lvt.SubItems(1).Text = txtChargeRate.Text
            End If
            calc_total_amounttax()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds a charge line, or merges it into the row that already holds the same charge id if the
    ''' user agrees. Example: amount 100 with a 0.02 levy entry and a 0.16 tax entry gives levy 2,
    ''' tax 16.32 on 102, and a total of 118.32. Errors are rethrown for btnAdd_Click to show.
    ''' </summary>
    Private Sub addestimatedetails()
        Try
            calc_Levy(CType(txtAmount.Text, Decimal))
            calc_tax(CType(txtAmount.Text, Decimal) + totLevy)
            Dim lvt As New ListViewItem(cboChargeDescription.Text)
            With lvt.SubItems
                .Add(txtChargeRate.Text)
                .Add(txtQty.Text)
                .Add(txtAmount.Text)
                .Add(totLevy)
                .Add(tottax)
                .Add(CType(txtAmount.Text, Decimal) + CDec(tottax) + totLevy)
                .Add(_clID)
                .Add(_hseID)
                .Add(lblChargeId.Text)
                .Add(chargetype)
                .Add(taxTableID)
                .Add(estDetailID)
                .Add(txtDescription.Text)
            End With

            If ItemExist(lvt) Then
                ' On Yes, the amounts and quantities are summed and levy and tax are recomputed on
                ' the merged amount. On No nothing changes and the new line is dropped.
                If MessageBox.Show(lvt.SubItems(0).Text & " Aready Exist" & vbCrLf & "Do you wish to add to it", "Item Exist", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    'update this item 
                    lvt.SubItems(3).Text = CType(txtAmount.Text, Decimal) + CType(lvt.SubItems(3).Text, Decimal)
                    calc_Levy(CType(lvt.SubItems(3).Text, Decimal))
                    calc_tax(CType(lvt.SubItems(3).Text, Decimal) + totLevy)
                    lvt.SubItems(2).Text = CType(txtQty.Text, Decimal) + CType(lvt.SubItems(2).Text, Decimal)
                    lvt.SubItems(6).Text = CType(lvt.SubItems(3).Text, Decimal) + CDec(tottax) + totLevy
                    lvt.SubItems(4).Text = totLevy
                    lvt.SubItems(5).Text = tottax
                    lvt.SubItems(9).Text = lblChargeId.Text
                    lvt.SubItems(1).Text = txtChargeRate.Text
                    lvt.SubItems(11).Text = taxTableID
                    lvt.SubItems(13).Text = txtDescription.Text
                End If
            Else
                lvResults.Items.Add(lvt)
            End If

            calc_total_amounttax()

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Looks for a row whose charge id in column 9 equals lblChargeId.Text, not the id inside lstT.
    ''' On a match, lstT is replaced through ByRef by that row, so the caller edits it in place.
    ''' Returns False when no row matches or the loop fails.
    ''' </summary>
    Private Function ItemExist(ByRef lstT As ListViewItem) As Boolean
        Try
            For Each lt As ListViewItem In lvResults.Items
                If lt.SubItems(9).Text = lblChargeId.Text Then
                    lstT = lt         'if exist put it in the lstT 
                    ItemExist = True
                    Exit Function
                End If
            Next
            ItemExist = False
        Catch
        End Try
    End Function
    ''' <summary>
    ''' Makes the same pass as calc_Levy over the entries that are not levies and leaves totLevy
    ''' untouched. Callers pass amount plus levy, so tax applies to both.
    ''' </summary>
    Private Sub calc_tax(ByVal amt As Decimal)
        Try
            tottax = 0
            Dim tableEntry As New taxTableEntry
            tableEntry.taxTable = New taxtable(taxTableID)
            Dim entryColl As ArrayList
            entryColl = tableEntry.selecttaxTableEntry

            For Each tblentry As taxTableEntry In entryColl
                Dim charge As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, , , CType(cboChargeDescription.SelectedItem, charge).taxable, , , , New taxtable(taxTableID))
                If tblentry.Levy = False Then
                    tottax = Round(tottax + (amt * tblentry.taxValue), 2)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies the picked charge into the fields the line methods read: charge id, type, rate,
    ''' account ids and tax table. It also handles SelectedIndexChanged. If no charge is selected
    ''' the cast fails and the rest is skipped silently.
    ''' </summary>
    Private Sub cboChargeDescription_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboChargeDescription.SelectionChangeCommitted, cboChargeDescription.SelectedIndexChanged
        Try
            Dim cha As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, , CType(cboChargeDescription.SelectedItem, charge).type, , CType(cboChargeDescription.SelectedItem, charge).chargeRate)
            lblChargeId.Text = cha.chargeid
            chargetype = cha.type
            txtChargeRate.Text = cha.chargeRate
            accId = CType(cboChargeDescription.SelectedItem, charge).Account.accountId
            accItemId = CType(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemId
            taxable = CType(cboChargeDescription.SelectedItem, charge).taxable
            ' Abs accepts both 1 and -1 as taxable; any other value falls back to tax table 1.
            If Math.Abs(taxable) = 1 Then
                taxTableID = CType(cboChargeDescription.SelectedItem, charge).taxTable.taxTableID
            Else
                taxTableID = 1
            End If
            taxtableName()
            ' For type "c" charges, the withholding checkbox follows whether a withholding
            ' percentage is found.
            If chargetype = "c" Then
                Dim [char] As New charge(lblChargeId.Text)
                [char] = cha.selectwhtPercent
                If [char] IsNot Nothing Then
                    whtaxPercent = [char].wihtax
                    chkbxWHT1.Checked = True
                Else
                    chkbxWHT1.Checked = False
                End If
            End If

            ' The amount is quantity times rate; for example, 3 times 50 gives 150. This is
            ' skipped when the quantity is empty.
            If txtQty.Text.Length > 0 Then
                txtAmount.Text = CType(txtQty.Text, Decimal) * CType(txtChargeRate.Text, Decimal)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the name of tax table taxTableID in cboTaxTable; a failed lookup leaves the box as it
    ''' was.
    ''' </summary>
    Private Sub taxtableName()
        Try

            Dim taxable As New taxtable(taxTableID)
            cboTaxTable.Text = taxable.selecttaxTableNameById
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Cancel closes the panel. Delete removes the stored detail estDetailID first, then its row,
    ''' then refreshes the totals, so a failed store delete leaves the row in place.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        Try
            If btnDelete.Text = "&Cancel" Then
                pnlCharges.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnDelete.Enabled = False
            ElseIf btnDelete.Text = "&Delete" Then
                Dim estdetail As New estimatedetail(estDetailID)
                estdetail.deleteestimatedetail()
                lvResults.SelectedItems.Item(0).Remove()
                calc_total_amounttax()
                btnAdd.Text = "&Add"
                pnlCharges.Enabled = False
                btnDelete.Text = "&Cancel"
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected row into the editors and sets estDetailID and _hseID from columns 12 and
    ''' 8 for Edit and Delete. Until calc_total_amounttax runs again, txtLevy and txtEstimateTax
    ''' show this row's values, not the totals. With nothing selected, Item(0) throws after the
    ''' captions have already been switched.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvResults.Click
        Try
            btnDelete.Text = "&Delete"
            btnAdd.Text = "&Edit"
            btnDelete.Enabled = True
            btnAdd.Enabled = True
            With lvResults.SelectedItems.Item(0)
                cboChargeDescription.Text = .SubItems(0).Text
                txtAmount.Text = .SubItems(3).Text
                lblChargeId.Text = .SubItems(9).Text
                _hseID = CType(.SubItems(8).Text, Integer)
                txtQty.Text = .SubItems(2).Text
                txtLevy.Text = .SubItems(4).Text
                txtEstimateTax.Text = .SubItems(5).Text
                txtChargeRate.Text = .SubItems(1).Text
                estDetailID = CType(.SubItems(12).Text, Integer)
                txtDescription.Text = .SubItems(13).Text
            End With
            btnFinalOK.Enabled = True
            btnFinalOK.Text = "&Upadte Estimate"


        Catch
        End Try
    End Sub

#Region " Opening an estimate "

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens estimate estid of house hseid from the estimate list, with its saved lines in the
    ''' list; the Save then writes them back in place of the stored ones.
    ''' </summary>
    Public Sub New(ByVal hseid As Integer, ByVal hseBL As String, ByVal estid As Integer, ByVal pclient As String, ByVal estdate As Date, ByVal estNumber As String, ByVal clid As Integer, ByVal notes As String)
        InitializeComponent()
        _hseID = hseid
        HBL = hseBL
        estimateID = estid
        clName = pclient
        _clID = clid
        lblhousebilloflading.Text = hseBL
        txtEstimateNumber.Text = estNumber
        dtpEstimateDate.Value = estdate
        txtNotes.Text = notes
        Me.Text = "Client Billing - [ " & pclient & " ]"
        flagSelect = True
        cboHseBL.Enabled = False
        btnAdd.Enabled = True
        btnFinalOK.Enabled = True
        ' Rows are loaded after _clID and _hseID are set, since each row stores them in columns 7
        ' and 8.
        loadEstimateDetails()
    End Sub

    ''' <summary>
    ''' Fills lvResults in the column order addestimatedetails uses, and takes the currency of the
    ''' saved lines.
    ''' </summary>
    Private Sub loadEstimateDetails()
        Try
            Dim det As New estimatedetail
            For Each d As estimatedetail In det.selectestimatedetailCurrency(estimateID)
                Dim lvt As New ListViewItem(d.mycharge.chargename)
                With lvt.SubItems
                    .Add(d.mycharge.chargeRate)
                    .Add(d.Qty)
                    .Add(d.chargeamount)
                    .Add(d.ChargeLevy)
                    .Add(d.chargetax)
                    .Add(d.totalCharge)
                    .Add(_clID)
                    .Add(_hseID)
                    .Add(d.mycharge.chargeid)
                    .Add(d.mycharge.type)
                    .Add(d.mycharge.taxTable.taxTableID)
                    .Add(d.estimatedetailid)
                    .Add(d.ChargeDescription)
                End With
                lvResults.Items.Add(lvt)
                ' curID and CurrencyRate are overwritten for each row, so the last stored line's
                ' currency wins; with no lines they keep their earlier values.
                curID = d.mycharge.RateCurrency.freightcurrencyid
                CurrencyRate = d.mycharge.RateCurrency.exchangerate
            Next
            ' Totals come from the loaded rows, so an empty estimate shows zeros. An error partway
            ' through skips this step and leaves the rows read so far.
            calc_total_amounttax()
        Catch ex As Exception

        End Try
    End Sub

#End Region
End Class
