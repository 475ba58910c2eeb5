' Lets the user build a freight estimate for one customer house and save it. Picking a house from
' the customer list or the house combo fills ClientID, hseID and related fields, and selectClient
' then creates the estimate record and enables Add. Each charge line is worked out from the amount
' box, optionally backed out of a tax-inclusive figure, using fields shared across methods
' (taxTableID, totLevy, tottax, TotalInclusiveAmount, expAmount). The line is kept as a row in
' lvResults, where fixed sub-item positions carry ids. Clicking a row records oldChargeID for a
' later edit or delete, and the final button writes the estimate header and then every row.
Imports ComponentFactory.Krypton.Toolkit
Imports System.Deployment
Imports LansaVex
Partial Public Class UINewEstimate
    Inherits System.Windows.Forms.Form

    Private Sub updatedetail()
        'this sub updates record when edit button is pressed
        If chkbxIncl.Checked = True Then
            ' Fills the candidate row's levy and tax. Both branches rely on the shared totLevy and
            ' tottax fields, which the calc calls leave set and this method then reads.
            inc_calc_Levy(txtAmount.Text)
            inc_calc_tax(CDec(txtAmount.Text) + totLevy)
        Else
            calc_Levy(txtAmount.Text)
            calc_tax(CDec(txtAmount.Text) + totLevy)
        End If

        ' The sub-item order matches addestimatedetails and is read by position elsewhere: 0
        ' description, 1 amount, 2 levy, 3 tax, 4 total, 5 client, 6 house, 7 charge id, 8 charge
        ' type, 9 tax table, 10 estimate detail id (0 when not yet stored), 11 details.
        Dim FindListView As New ListViewItem(cboChargeDescription.Text)
        With FindListView.SubItems
            .Add(txtAmount.Text)
            .Add(totLevy)
            .Add(tottax)
            .Add(CStr(CDbl(CDec(txtAmount.Text) + tottax) + totLevy))
            .Add(ClientID)
            .Add(hseID)
            .Add(lblChargeId.Text)
            .Add(chargetype)
            .Add(taxTableID)
            .Add(0)
            .Add(txtDetails.Text)
        End With

        'check if the item already exists in the listview and if it does 
        'check if it is what is being edited
        If ItemExist(FindListView) Then
            'if it is the same item update it
            If chkbxIncl.Checked = True Then
                ' In tax-inclusive mode the typed figure is gross, so the row stores the net
                ' amount backed out of it, rounded to cents.
                calc_Inclusive_Amt(txtAmount.Text)
                FindListView.SubItems(1).Text = CStr(Math.Round(TotalInclusiveAmount, 2))
            Else
                FindListView.SubItems(1).Text = CStr(CDec(txtAmount.Text))
            End If
            'recalculate tax
            If chkbxIncl.Checked = True Then
                calc_Levy(TotalInclusiveAmount)
                calc_tax(TotalInclusiveAmount + totLevy)
            Else
                calc_Levy(FindListView.SubItems(1).Text)
                calc_tax(CDec(FindListView.SubItems(1).Text) + totLevy)
            End If

            FindListView.SubItems(4).Text = CStr(CDbl(CDec(FindListView.SubItems(1).Text) + tottax) + totLevy)
            FindListView.SubItems(2).Text = CStr(totLevy)
            FindListView.SubItems(3).Text = CStr(tottax)
            FindListView.SubItems(7).Text = lblChargeId.Text
            FindListView.SubItems(9).Text = taxTableID
            ' The matched row is the one being edited only when the charge is unchanged. Only then
            ' does it take the detail id from the label; a different row that already had this
            ' charge keeps its own id.
            If CDbl(lblChargeId.Text) = oldChargeID Then
                FindListView.SubItems(10).Text = lblestimatedetailID.Text
            End If
            FindListView.SubItems(11).Text = txtDetails.Text


        ElseIf CurrentItem(FindListView) Then
            'if it is not the same item check charge id of new item against other items
            'if its not the same like any current item replace it with new items
            If chkbxIncl.Checked = True Then
                calc_Inclusive_Amt(txtAmount.Text)
                calc_Levy(TotalInclusiveAmount)
                calc_tax(TotalInclusiveAmount + totLevy)
            Else
                calc_Levy(txtAmount.Text)
                calc_tax(CDec(txtAmount.Text) + totLevy)
            End If
            If chkbxIncl.Checked = False Then
                expAmount = txtAmount.Text
            Else
                expAmount = Math.Round(TotalInclusiveAmount, 2)
            End If
            FindListView.SubItems(0).Text = cboChargeDescription.Text
            FindListView.SubItems(1).Text = CStr(expAmount)
            FindListView.SubItems(2).Text = CStr(totLevy)
            FindListView.SubItems(3).Text = CStr(tottax)
            FindListView.SubItems(4).Text = CStr(CDbl(expAmount + tottax) + totLevy)
            FindListView.SubItems(7).Text = lblChargeId.Text
            FindListView.SubItems(9).Text = taxTableID
            FindListView.SubItems(10).Text = lblestimatedetailID.Text
            FindListView.SubItems(11).Text = txtDetails.Text
        End If
        ' Totals are recalculated after every path, including the one where nothing changed.
        calc_total_amounttax()
    End Sub
    ''' <summary>
    ''' Backs a net amount out of a tax-inclusive amount. Levy rates and other rates from the
    ''' charge's tax table are summed separately, and the amount is divided by (1+levy)(1+charge),
    ''' written out as 1 + charge + levy*charge + levy. That matches working the levy on the net and
    ''' the tax on net plus levy. Example: levy 0.02, tax 0.15, amount 117.3 gives a divisor of
    ''' 1.173 and a net of 100.
    ''' </summary>
    Private Sub calc_Inclusive_Amt(ByVal amt As Decimal)
            ' Assigning Nothing to these numeric fields sets them to zero. Any failure below,
            ' including no charge being selected, is passed on to the caller.
            tottax = Nothing
            totLevy = Nothing
            TotalInclusiveAmount = Nothing
            Dim charge As Decimal = 0 'holds the percentage of non levy tax rates
            Dim levy As Decimal = 0 'holds the percentage of levy tax rates
            ' Only the tax table id is set on the lookup entry, so selecttaxTableEntry is asked
            ' for the entries of the current taxTableID.
            Dim aTaxTableEntry As New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            aTaxTableEntry.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim FindarayTaxTableEntry As ArrayList = aTaxTableEntry.selecttaxTableEntry
            For Each anitem As taxTableEntry In FindarayTaxTableEntry
                'calculate the tax for the tax item
                Dim acharge As charge = New charge(CType(Me.cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                ' The charge is built with a tax table of id taxTableID. When that id reads 0,
                ' each entry's rate is zeroed and the result equals the amount.
                If acharge.taxTable.taxTableID = 0 Then
                    anitem.taxValue = 0
                End If
                If anitem.Levy = True Then
                    'this is a levy and is hence to be added together and charged
                    levy += anitem.taxValue
                End If
                If anitem.Levy = False Then
                    charge += anitem.taxValue
                End If
            Next
            'calculate the total inclusive amount
            TotalInclusiveAmount = Math.Round(amt / (1 + charge + levy * charge + levy), 3)

    End Sub
    ''' <summary>
    ''' Finds the row whose charge id equals oldChargeID, which lvResults_Click records. The row can
    ''' therefore be found even after the charge combo has moved to another charge. The first match
    ''' wins, and a non-numeric charge id cell throws from CDbl.
    ''' </summary>
    Private Function CurrentItem(ByRef lstT As ListViewItem) As Boolean
        For Each lvtt As ListViewItem In lvResults.Items
            If CDbl(lvtt.SubItems(7).Text) = oldChargeID Then
                lstT = lvtt
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Adds the entered charge as a new row. If a row with the same charge id is already listed,
    ''' the user is asked whether to add the new amount to it instead. In tax-inclusive mode the
    ''' stored amount is the net backed out by calc_Inclusive_Amt.
    ''' </summary>
    Private Sub addestimatedetails()
        'add new item
        If chkbxIncl.Checked = True Then
            calc_Inclusive_Amt(txtAmount.Text)
            calc_Levy(TotalInclusiveAmount)
            calc_tax(TotalInclusiveAmount + totLevy)
        Else
            calc_Levy(txtAmount.Text)
            calc_tax(CDec(txtAmount.Text) + totLevy)
        End If

        If chkbxIncl.Checked = False Then
            expAmount = txtAmount.Text
        Else
            expAmount = Math.Round(TotalInclusiveAmount, 2)
        End If

        Dim FindListView As New ListViewItem(cboChargeDescription.Text)
        With FindListView.SubItems
            ' The detail id position (10) gets 0 because the row has not been stored yet.
            ' btnFinalOK_Click in Save mode adds it as a new detail.
            .Add(expAmount)
            .Add(totLevy)
            .Add(tottax)
            .Add(CStr(CDbl(expAmount + tottax) + totLevy))
            .Add(ClientID)
            .Add(hseID)
            .Add(lblChargeId.Text)
            .Add(chargetype)
            .Add(taxTableID)
            .Add(0)
            .Add(txtDetails.Text)
        End With

        If ItemExist(FindListView) Then
            'if it is the same item then dont bother just update totals

            If MessageBox.Show(FindListView.SubItems(0).Text & " Aready Exist" & vbCrLf & "Do you wish to add to it", "Item Exist", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                ' The typed amount (its net in tax-inclusive mode) is added to the row's current
                ' amount, and levy and tax are worked out again on the sum. Answering No leaves the
                ' row as it was.
                FindListView.SubItems(1).Text = expAmount + CDec(FindListView.SubItems(1).Text)

                'recalculate tax
                calc_Levy(FindListView.SubItems(1).Text)
                ' Tax is worked on the summed net plus its new levy, the same order as for a
                ' single line.
                calc_tax(CDec(FindListView.SubItems(1).Text) + totLevy)

                FindListView.SubItems(2).Text = CStr(totLevy)
                FindListView.SubItems(4).Text = CStr(CDbl(CDec(FindListView.SubItems(1).Text) + tottax) + totLevy)
                FindListView.SubItems(3).Text = CStr(tottax)
                FindListView.SubItems(7).Text = lblChargeId.Text
                FindListView.SubItems(11).Text = txtDetails.Text
            End If
        Else
            'if it doesn't exist then add it to the list
            lvResults.Items.Add(FindListView)
        End If

        ' Runs whether the row was added, merged or left alone after a No answer.
        calc_total_amounttax()
    End Sub
    ''' <summary>
    ''' Guards against a second estimate for one house. When selectestimatedetail returns any rows
    ''' for this client and house, deleteexist is set before Close, so FormClosing can remove the
    ''' estimate this form may have created.
    ''' </summary>
    Private Sub estimate()
        Dim myEstimateDetail As New estimatedetail(0, 0, 0, 0, Nothing, Nothing, 1, "", 0, Nothing)
        Dim myarraym As ArrayList = myEstimateDetail.selectestimatedetail(ClientID, hseID, 1)
        If myarraym.Count() > 0 Then
            MsgBox("An estimate exists for this house", MsgBoxStyle.Critical, "Estimate Exists")
            deleteexist = True
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Matches on the charge id text in sub-item 7 against the label, so each charge appears at
    ''' most once in the list. It returns the first match.
    ''' </summary>
    Private Function ItemExist(ByRef lstT As ListViewItem) As Boolean

        ' this function checks wether the same item exists in the listview(incoive list)
        For Each lv As ListViewItem In lvResults.Items
            If lv.SubItems(7).Text = lblChargeId.Text Then
                lstT = lv
                Return True
            End If
        Next

        Return False
    End Function
    ''' <summary>
    ''' Takes only the id and type of the committed pick. The SelectedIndexChanged handler also sets
    ''' the account, taxable flag and tax table.
    ''' </summary>
    Private Sub cboChargeDescription_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.SelectionChangeCommitted
        Dim mycharge As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", CType(cboChargeDescription.SelectedItem, charge).type, 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
        lblChargeId.Text = mycharge.chargeid
        chargetype = mycharge.type
    End Sub
    ''' <summary>
    ''' The button's caption is its mode. "&amp;Cancel" closes the entry panel without touching the
    ''' list. "&amp;Delete", set by clicking a row, removes the selected row. Any exception, such as
    ''' having no selected row, ends the handler with no message.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try

            If btnDelete.Text = "&Cancel" Then
                pnlCharges.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
            ElseIf btnDelete.Text = "&Delete" Then
                ' Only an edited row has a stored estimate detail to delete. If deleting it fails,
                ' the row is kept in the list.
                If edit = True Then
                    ' A row is removed without a prompt when the form is not editing a stored
                    ' estimate.
                    If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = vbYes Then

                        Try
                            Dim myestdetail As New estimatedetail(lblestimatedetailID.Text, 0, 0, 0, Nothing, Nothing, 1, "", 0, Nothing)
                            ' A result other than 1 leaves both the stored detail and the row in
                            ' place, with no message.
                            If myestdetail.deleteestimatedetail() = 1 Then
                                MsgBox("Deleted", MsgBoxStyle.Information, "")
                            Else
                                Exit Sub
                            End If
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Critical, "Deletion Failed")
                            Exit Sub
                        End Try
                    Else
                        Exit Sub
                    End If
                End If
                lvResults.SelectedItems(0).Remove()

                calc_total_amounttax()
                btnAdd.Text = "&Add"
                pnlCharges.Enabled = False
                ' After a delete the caption goes back to Cancel, so pressing again does not
                ' delete another row.
                btnDelete.Text = "&Cancel"
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the selected row into the entry fields and switches the buttons to Edit and Delete.
    ''' oldChargeID keeps the row's charge id so updatedetail can find this row even if the charge
    ''' is changed. hseID is taken from the row as well.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        btnDelete.Text = "&Delete"
        btnAdd.Text = "&Edit"
        With lvResults.SelectedItems(0)
            cboChargeDescription.Text = .SubItems(0).Text
            txtAmount.Text = .SubItems(1).Text
            lblestimatedetailID.Text = .SubItems(10).Text
            lblChargeId.Text = .SubItems(7).Text
            oldChargeID = .SubItems(7).Text
            hseID = .SubItems(6).Text
            txtDetails.Text = .SubItems(11).Text

        End With
    End Sub
    Private Sub btnFinalOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFinalOK.Click
        ' Any exception ends the handler with a message. Rows already written stay written and the
        ' form stays open.
        Try
            ' The caption picks the mode. "&Save Estimate" adds every row as a new estimate
            ' detail. "&Update Estimate" edits each row by its stored detail id.
            If btnFinalOK.Text = "&Save Estimate" Then


                ' Only an empty total blocks saving; a non-numeric total or levy fails in CDec and
                ' is reported by the Catch.
                If txtTotalInvoiceAmount.Text = "" Then
                    MsgBox("Please enter invoice details", MsgBoxStyle.OkOnly, "Details Needed")
                Else
                    Dim myestimatedetail As New estimatedetail(0, 0, 0, 0, Nothing, Nothing, 1, "", 0, Nothing)
                    Dim myestimate As New estimate(0, 0, Nothing, Nothing, Nothing, #12:00:00 AM#, "", 0, 0, 0, 0, Nothing, #12:00:00 AM#, "", #12:00:00 AM#, #12:00:00 AM#, False, "", "", False)
                    With myestimate
                        .estimatedate = dtpInvoiceDate.Value
                        .estimateamount = CDec(txtTotalInvoiceAmount.Text)
                        .notes = txtNotes.Text
                        .estimateid = EstimateID
                        .totaltax = txtInvoiceTax.Text
                        .TotalLevy = CDec(txtLevy.Text)
                        .ValidityDate = dtpValidityDate.Value
                        .EstimateNumber = txtInvoiceNumber.Text

                        ' The header is written with editestimate because selectClient has already
                        ' created the estimate record; EstimateID links this save to it.
                        .editestimate()
                    End With
                    ' A single estimatedetail object is reused for every row. Each field is
                    ' reassigned before addestimatedetail, so no value carries over between rows.
                    For inc As Short = 0 To lvResults.Items.Count - 1
                        With myestimatedetail
                            .estimate = myestimate
                            .chargeamount = lvResults.Items(inc).SubItems(1).Text
                            .ChargeLevy = lvResults.Items(inc).SubItems(2).Text
                            .chargetax = lvResults.Items(inc).SubItems(3).Text
                            ' The charge is rebuilt from the row's cells: id (7), description (0),
                            ' type (8) and tax table (9).
                            .mycharge = New charge(lvResults.Items(inc).SubItems(7).Text, lvResults.Items(inc).SubItems(0).Text, lvResults.Items(inc).SubItems(8).Text, 0, 0, Nothing, 0, New taxtable(lvResults.Items(inc).SubItems(9).Text, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                            .ChargeDescription = lvResults.Items(inc).SubItems(11).Text
                            .addestimatedetail()
                        End With

                    Next inc

                    ' Port call lines are saved only when their list is visible.
                    If lvPortCallDischarge.Visible = True Then
                        PortCallEstimate()
                    End If
                    Me.Close()
                End If
            ElseIf btnFinalOK.Text = "&Update Estimate" Then
                Dim myestimatedetail As New estimatedetail(0, 0, 0, 0, Nothing, Nothing, 1, "", 0, Nothing)
                Dim myestimate As New estimate(0, 0, Nothing, Nothing, Nothing, #12:00:00 AM#, "", 0, 0, 0, 0, Nothing, #12:00:00 AM#, "", #12:00:00 AM#, #12:00:00 AM#, False, "", "", False)
                With myestimate
                    .estimatedate = dtpInvoiceDate.Value
                    .estimateamount = CDec(txtTotalInvoiceAmount.Text)
                    .notes = txtNotes.Text
                    .estimateid = EstimateID
                    .totaltax = CDec(txtInvoiceTax.Text)
                    .TotalLevy = CDec(txtLevy.Text)
                    .ValidityDate = dtpValidityDate.Value
                    .EstimateNumber = txtInvoiceNumber.Text

                    .editestimate()
                End With
                For inc As Short = 0 To lvResults.Items.Count - 1
                    With myestimatedetail
                        .estimate = myestimate
                        .chargeamount = lvResults.Items(inc).SubItems(1).Text
                        .ChargeLevy = lvResults.Items(inc).SubItems(2).Text
                        .chargetax = lvResults.Items(inc).SubItems(3).Text
                        .mycharge = New charge(lvResults.Items(inc).SubItems(7).Text, lvResults.Items(inc).SubItems(0).Text, lvResults.Items(inc).SubItems(8).Text, 0, 0, Nothing, 0, New taxtable(lvResults.Items(inc).SubItems(9).Text, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                        ' Sub-item 10 picks which stored detail each row updates.
                        .estimatedetailid = lvResults.Items(inc).SubItems(10).Text
                        .ChargeDescription = lvResults.Items(inc).SubItems(11).Text
                        .editestimatedetail()
                    End With

                Next inc


                If lvPortCallDischarge.Visible = True Then
                    PortCallEstimate()
                End If

                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save Failed")
        End Try
    End Sub
    ''' <summary>
    ''' Delete goes through the Delete button's handler, so the same confirmation and mode rules
    ''' apply. Up and Down reload the entry fields, because the selection has already moved by the
    ''' time the key comes up.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            btnDelete_Click(sender, e)
        End If
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub
    Private Sub txtAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyUp
        ' Enter in the amount box acts as the Add/Edit button.
        If e.KeyCode = Keys.Enter Then
            btnAdd_Click(sender, e)
        End If
    End Sub
#Region " Form, customers and house picks "

    ''' <summary>
    ''' The designer sets the caption after ControlBox = False; Mono had sized the window for no caption and keeps that
    ''' size, so the caption covered the bottom strip. The client size is set again once the caption exists.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        If Not IsHandleCreated Then Me.ClientSize = Me.ClientSize
    End Sub

    Private Sub UINewEstimate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The user is loaded before anything else so that estimates created later by selectClient
        ' carry it.
        auser = New User(myuserid)
        loadcharges()
        ' An estimate opened from the list (second constructor) shows its saved lines.
        If edit Then
            loadestimatedetails()
        End If
    End Sub

    ''' <summary>
    ''' estimate() closes the form when the house already has an estimate; the estimate made for
    ''' it in the meantime is removed.
    ''' </summary>
    Private Sub UINewEstimate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Only when estimate() flagged an existing estimate and this form holds a nonzero
            ' EstimateID. Failures while deleting are ignored so the form still closes.
            If deleteexist And EstimateID <> 0 Then
                Dim myestimate As New estimate(EstimateID, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, False, "", "", False)
                myestimate.deleteestimate()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The charge list is reloaded after the charges dialog closes, so charges added there can be
    ''' picked at once.
    ''' </summary>
    Private Sub btnCharges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCharges.Click
        Try
            Dim frmCharges As New UIAddcharges
            frmCharges.ShowDialog()
            loadcharges()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnContainerNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContainerNo.Click
        ' An empty container number box does nothing.
        If txtContainerNumber.Text = "" Then Exit Sub
        selectBillLadingContainer()
    End Sub

    ''' <summary>
    ''' Both customer buttons fill the same list; they differ only in which house query supplies it.
    ''' </summary>
    Private Sub btnEstimateJobs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstimateJobs.Click
        Dim hse As New norrarix
        fillCustomers(hse.selectEstimateInvoiceCustomers())
    End Sub

    Private Sub btnNewCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCustomers.Click
        Dim hse As New norrarix
        fillCustomers(hse.selectInvoiceCustomers())
    End Sub

    ''' <summary>
    ''' One row per house: customer name and house bill of lading, with the house in the Tag.
    ''' </summary>
    Private Sub fillCustomers(ByVal houses As ArrayList)
        ' The list is cleared first, so a Nothing or empty result leaves it empty.
        lvCustomers.Items.Clear()
        If houses Is Nothing Then Exit Sub
        For Each hse As norrarix In houses
            ' The customer name is the row text and the bill of lading is sub-item 1. The Tag
            ' holds the house for the click handlers.
            Dim lst As New ListViewItem(hse.consignee.name)
            lst.SubItems.Add(hse.billoflading)
            lst.Tag = hse
            lvCustomers.Items.Add(lst)
        Next
    End Sub

    Private Sub lvCustomers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCustomers.Click
        ' Once an estimate exists (EstimateID nonzero), further picks are ignored, so one form
        ' stays on one house.
        If lvCustomers.SelectedItems.Count = 0 Or EstimateID <> 0 Then Exit Sub
        pickHouse(CType(lvCustomers.SelectedItems(0).Tag, norrarix))
    End Sub

    ''' <summary>
    ''' Double-clicking a customer creates the estimate for that house; one estimate per form.
    ''' </summary>
    Private Sub lvCustomers_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCustomers.DoubleClick
        If lvCustomers.SelectedItems.Count = 0 Or EstimateID <> 0 Then Exit Sub
        pickHouse(CType(lvCustomers.SelectedItems(0).Tag, norrarix))
        selectClient()
    End Sub

    Private Sub cboHseBL_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHseBL.SelectedIndexChanged
        Try
            ' Shows the container of the house's ocean master. A missing selection or ocean master
            ' throws and is ignored, leaving the label as it was.
            lblContainerNo.Text = CType(cboHseBL.SelectedItem, norrarix).oceanmaster.containernumber
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboHseBL_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHseBL.SelectionChangeCommitted
        ' Picking in the combo both selects the house and creates its estimate, as a double-click
        ' does in the customer list.
        If cboHseBL.SelectedItem Is Nothing Or EstimateID <> 0 Then Exit Sub
        pickHouse(CType(cboHseBL.SelectedItem, norrarix))
        selectClient()
    End Sub

    ''' <summary>
    ''' Sets the shared house and client fields. New rows and the estimate created in selectClient
    ''' read them.
    ''' </summary>
    Private Sub pickHouse(ByVal hse As norrarix)
        hseID = hse.norrarixid
        ClientID = hse.consignee.clientid
        clName = hse.consignee.name
        HBL = hse.billoflading
        lblhousebillofLading.Text = HBL
    End Sub

    ''' <summary>
    ''' Creates the estimate for the picked house, as the key search on the house combo does.
    ''' </summary>
    Private Sub selectClient()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Runs the existing-estimate check first; if it finds one, the form is closed from
            ' there.
            estimate()
            Dim newEst As New estimate
            newEst.client = New client(ClientID, clName)
            newEst.norrarix = New norrarix(hseID)
            newEst.user = auser
            newEst = newEst.addestimate
            ' When addestimate returns Nothing, nothing changes on screen, so the user can pick
            ' again. On success the estimate id becomes the invoice number, the house combo is
            ' locked and Add is enabled.
            If Not newEst Is Nothing Then
                EstimateID = newEst.estimateid
                txtInvoiceNumber.Text = newEst.estimateid
                Text = "Client Billing - [ " & clName & " ]"
                cboHseBL.Enabled = False
                loadclientcredits()
                btnAdd.Enabled = True
                btnExit.Text = "&Cancel Estimate"
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset on failure too, before the message shows.
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message, , "House Bill of Lading")
        End Try
    End Sub

    ''' <summary>
    ''' Sets the ETA search range from the named period, then runs the search. Example for "Last
    ''' month" on any day in March: the first of March minus one month gives the first of February.
    ''' One month on, minus one day, gives the last day of February, whatever its length. Unknown
    ''' texts leave the dates and only run the search.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim today As Date = Now.Date
        Select Case cboDate.Text
            Case "Today"
                dtpFrom.Value = today
                dtpTo.Value = today
            Case "Yesterday"
                dtpFrom.Value = today.AddDays(-1)
                dtpTo.Value = today.AddDays(-1)
            Case "This month"
                dtpFrom.Value = New Date(today.Year, today.Month, 1)
                dtpTo.Value = New Date(today.Year, today.Month, Date.DaysInMonth(today.Year, today.Month))
            Case "Last month"
                Dim lastMonth As Date = New Date(today.Year, today.Month, 1).AddMonths(-1)
                dtpFrom.Value = lastMonth
                dtpTo.Value = lastMonth.AddMonths(1).AddDays(-1)
            Case "This month to date"
                dtpFrom.Value = New Date(today.Year, today.Month, 1)
                dtpTo.Value = today
        End Select
        selectBillLadingbyETAPeriod()
    End Sub

#End Region

#Region " Charge combo "

    ''' <summary>
    ''' The charges are loaded only when the combo is still empty when clicked.
    ''' </summary>
    Private Sub cboChargeDescription_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.Click
        If cboChargeDescription.Items.Count = 0 Then
            loadcharges()
        End If
    End Sub

    Private Sub cboChargeDescription_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboChargeDescription.KeyUp
        ' Enter moves on to the amount only once some charge text has been typed.
        If e.KeyCode = Keys.Enter And cboChargeDescription.Text.Length > 0 Then
            txtAmount.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Takes the account, tax table and taxable flag of the picked charge, which the tax and levy
    ''' sums use. A charge that is not taxable uses tax table 1.
    ''' </summary>
    Private Sub cboChargeDescription_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.SelectedIndexChanged
        Try
            Dim cha As charge = CType(cboChargeDescription.SelectedItem, charge)
            lblChargeId.Text = cha.chargeid
            chargetype = cha.type
            accId = cha.Account.accountId
            accItemId = cha.accountItem.AccountItemId
            taxable = cha.taxable
            ' Math.Abs makes both 1 and -1 count as taxable; Visual Basic converts True to -1.
            If Math.Abs(taxable) = 1 Then
                taxTableID = cha.taxTable.taxTableID
            Else
                taxTableID = 1
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region
End Class
