' Handles the final save and the supporting inputs of a form that builds a currency-only estimate
' for a house bill of lading. Choosing an entry in cboHseBL creates the estimate record first and
' stores estimateID, _hseID and _clID; the currency handlers store curID and CurrencyRate, and the
' final OK reads all of these. That OK writes the header, checks lvResults, replaces the stored
' detail lines with the list's rows, updates shortages for checked port-call packages, then closes
' and shows the estimate list. The other handlers fill date ranges, recompute a line amount from
' rate and quantity, route keys to buttons and open helper dialogs.
Imports LansaVex
Partial Public Class UIAddEstimateCurrencyOnly
    Inherits System.Windows.Forms.Form

    Private Sub btnFinalOK_Click(sender As System.Object, e As System.EventArgs) _
    Handles btnFinalOK.Click
        ' Only the total is checked here, outside the Try; an empty or non-numeric tax, levy,
        ' markup or margin box makes its CDec throw inside the Try, which shows the message and
        ' leaves the form open with nothing saved.
        If (Me.txtTotalEstimateAmount.Text = "") Then
            MsgBox("Please enter estimate details", , "Details Needed")
            Exit Sub
        End If

        ' One detail object is reused for every row; each property that addestimatedetail needs is
        ' reassigned on each pass, so no value carries over from the previous row.
        Dim e1 As New estimatedetail(0, Nothing, Nothing, Nothing, Nothing, Nothing, 1, "", Nothing, Nothing) ' estimate detail

        Dim est As New estimate(0, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing)
        Try
            With est
                .estimatedate = dtpEstimateDate.Value
                .estimateamount = CDec(txtTotalEstimateAmount.Text)
                .notes = txtNotes.Text
                ' estimateID was set when the estimate was created from the house bill selection,
                ' so this save edits that record rather than adding a new one.
                .estimateid = estimateID
                .totaltax = CDec(txtEstimateTax.Text)
                .TotalLevy = CDec(txtLevy.Text)
                .user = auser
                .ValidityDate = Me.dtpValidityDate.Value.Date
                ' _clID comes from the same selection step; only the id and the contact person
                ' typed on this form are filled in.
                .client = New client(_clID, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, txtContactPerson.Text, Nothing, Nothing, "", "", Nothing, 0)
                .FreightMarkupBuying = CDec(txtFreightBuying.Text)
                .FreightMarkupSelling = CDec(txtFreightSelling.Text)
                .ProfitShareToAgent = CDec(txtAgentProfitShare.Text)
                .FreightMargin = CDec(lblFreightMargin.Text)
                .QtyInvoice = True
                ' All existing detail lines of this estimate are deleted once the header is
                ' saved, and every row of lvResults is then written back. The list is the only
                ' source of the lines that are kept. If editestimate returns False, the old lines
                ' are kept, none are re-added, and the form still closes.
                Me.CheckResultRows()
                ' curID and CurrencyRate are the values last stored by the currency handlers, so
                ' the header is saved in whichever currency was selected last.
                If (.editestimate(curID, CurrencyRate, whtax, BankChargeRate) = True) Then
                    Me.DeleteEstimateDetails()
                    ' With an empty list, Count - 1 is -1 and the loop body never runs, so the
                    ' deletion above leaves the estimate with no detail lines.
                    For i As Short = 0 To CShort(lvResults.Items.Count - 1)
                        With e1
                            .estimate = est
                            ' Column map used here: 3 amount, 4 levy, 5 tax, 9 charge id, 0, 10
                            ' and 1 into the charge, 11 tax table id, 12 detail id, 13
                            ' description, 2 passed to addestimatedetail.
                            .chargeamount = CDec(lvResults.Items(i).SubItems(3).Text)
                            .ChargeLevy = CDec(lvResults.Items(i).SubItems(4).Text)
                            .chargetax = CDec(lvResults.Items(i).SubItems(5).Text)
                            .mycharge = New charge(CInt(lvResults.Items(i).SubItems(9).Text),
                                                   (lvResults.Items(i).SubItems(0).Text),
                                                   lvResults.Items(i).SubItems(10).Text,
                                                   Nothing, CDec(lvResults.Items(i).SubItems(1).Text),
                                                   Nothing, Nothing,
                                                   New taxtable(CInt(lvResults.Items(i).SubItems(11).Text), "", Nothing), Nothing, Nothing,
                                                   Nothing, "", "", Nothing, Nothing, Nothing, "", Nothing, Nothing)
                            .estimatedetailid = CInt(lvResults.Items(i).SubItems(12).Text)
                            .ChargeDescription = (lvResults.Items(i).SubItems(13).Text)
                            ' If this call throws partway through, the rows before it are already
                            ' written and the old lines are already gone; the Catch only reports
                            ' the message.
                            .addestimatedetail(CDec(lvResults.Items(i).SubItems(2).Text), _hseID)


                        End With
                    Next
                End If
            End With
            ' Shortages are pushed for checked packages after the detail lines, and this runs even
            ' when editestimate returned False.
            If Me.lvPortCallDischarge.Visible = True Then
                PortCallEstimate()
            End If
            ' The handler keeps running after Close, so the estimate list is opened from the
            ' closing form's code.
            Me.Close()
            UIEstimateList.MdiParent = MainForm1
            UIEstimateList.WindowState = FormWindowState.Maximized
            UIEstimateList.Show()
        Catch ex As Exception
            ' Any failure in the header, the checks, the detail loop or the port-call update lands
            ' here, and the form stays open.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving estimate...")
            Exit Sub
        End Try
    End Sub

    Private Sub PortCallEstimate()
        ' Only Shortages is copied from each checked package; the new package otherwise keeps its
        ' constructor values, and editPortCallEstimate receives the current estimate's id.
        For Each obj As package In Me.lvPortCallDischarge.CheckedObjects
            Dim mypackage As New package(0, Nothing, Nothing, "", "", "", 0, "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, Nothing, "", 0)
            With mypackage
                .Shortages = obj.Shortages
                .editPortCallEstimate(Me.estimateID)
            End With
        Next
    End Sub

    Private Sub DeleteEstimateDetails()
        Dim k As estimatedetail
        ' Only the id matters here; the detail points at this bare estimate so
        ' deleteEstimatedetailsCurrency can find the lines that belong to it.
        Dim e As New estimate(Me.estimateID, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing)
        k = New estimatedetail(0, Nothing, Nothing, Nothing, e, Nothing, 1, "", Nothing, Nothing)
        k.deleteEstimatedetailsCurrency()
    End Sub

    ''' <summary>
    ''' Converts every numeric column of lvResults that the save reads, so a bad value throws
    ''' before any stored line is touched.
    ''' </summary>
    Private Sub CheckResultRows()
        For Each row As ListViewItem In lvResults.Items
            ' These are the columns the save converts with CDec; text columns 0, 10 and 13 are not
            ' checked, and a missing subitem throws here as well.
            For Each c As Integer In New Integer() {1, 2, 3, 4, 5}
                Dim d As Decimal = CDec(row.SubItems(c).Text)
            Next
            For Each c As Integer In New Integer() {9, 11, 12}
                Dim n As Integer = CInt(row.SubItems(c).Text)
            Next
        Next
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            btnDelete_Click(sender, e)
        End If
        ' Up and Down move the selection before KeyUp fires, so rerunning the click handler lets
        ' the fields follow the keyboard as they would follow a mouse click.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub txtAmount_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) _
    Handles txtAmount.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                ' Enter in the amount box adds the line; any error from the add is swallowed with
                ' no message.
                btnAdd_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboHseBL_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) _
    Handles cboHseBL.SelectionChangeCommitted
        Try
            ' Only the selected item's id, consignee id and name and bill of lading are kept; the
            ' rest are constructor defaults.
            Dim hse As New norrarix(CType(cboHseBL.SelectedItem, norrarix).norrarixid,
                                      New client(CType(cboHseBL.SelectedItem, norrarix).consignee.clientid, CType(cboHseBL.SelectedItem, norrarix).consignee.name, "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing),
                                      "", Nothing, CType(cboHseBL.SelectedItem, norrarix).billoflading, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "",
                                      Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", Nothing, Nothing, Nothing,
                                      Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim myhouse As New norrarix(0, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "",
                                          Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", Nothing, Nothing, Nothing,
                                          Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            ' The placeholder built above serves only to call the lookup, and its value is
            ' replaced by the returned house.
            myhouse = myhouse.selectHouseByHseLading(hse.billoflading)
            ' selectHouseByHseLading has already shown its own error when it returns Nothing.
            If myhouse Is Nothing Then Exit Sub
            Dim mymaster As New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected",
                                            Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "",
                                            0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, Nothing, Nothing, "", 7)
            mymaster = myhouse.oceanmaster
            Dim myestimate As New estimate(0, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing)
            Dim myclient As New client(hse.consignee.clientid, hse.consignee.name, "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing)
            myestimate.client = myclient
            myestimate.norrarix = hse
            myestimate.user = auser
            ' The estimate row is created as soon as a house is chosen, before any charges are
            ' entered.
            myestimate = myestimate.addestimate()
            ' On failure the combo stays enabled, so another house can be picked.
            If myestimate Is Nothing Then Exit Sub
            ' _hseID and _clID are set only once the estimate exists.
            _hseID = hse.norrarixid
            _clID = myclient.clientid
            estimateID = myestimate.estimateid
            Me.Text = "Client Billing - [ " & hse.consignee.name & " ]"
            ' Locking the combo keeps later saves tied to the estimate that was just created.
            cboHseBL.Enabled = False
            btnAdd.Enabled = True
            ' The ampersand makes C the button's access key.
            btnExit.Text = "&Cancel estimate"
            LoadPortCallDischarge()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Creating estimate...")
        End Try
    End Sub

    Private Sub frmestimate_FormClosing(ByVal sender As Object, _
  ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dispose()
            components.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) _
    Handles cboDate.SelectionChangeCommitted
        Try
            Dim mynum As Integer
            Dim mymonthdays As Integer
            Dim mymonth As Integer
            Dim mydatefrom As DateTime
            Dim mydateto As DateTime
            Dim myyear As Integer

            ' A choice not matched below leaves both pickers as they were, but the list is still
            ' reloaded at the end.
            If cboDate.Text = "Today" Then
                dtpFrom.Value = DateAndTime.Now.Date
                dtpTo.Value = DateAndTime.Now.Date
            ElseIf cboDate.Text = "This month" Then
                mynum = 1
                ' DaysInMonth gives the last day, for example 29 for February in a leap year, so
                ' the range runs from the 1st to the 29th.
                mymonthdays = Date.DaysInMonth(DateAndTime.Now.Year, DateAndTime.Now.Month)
                mydatefrom = New DateTime(DateAndTime.Now.Year, DateAndTime.Now.Month, 1)
                mydateto = New DateTime(DateAndTime.Now.Year, DateAndTime.Now.Month, mymonthdays)
                dtpFrom.Value = mydatefrom
                dtpTo.Value = mydateto
            ElseIf cboDate.Text = "This month to date" Then
                mynum = 1
                mymonthdays = Date.DaysInMonth(DateAndTime.Now.Year, DateAndTime.Now.Month)
                mydatefrom = New DateTime(DateAndTime.Now.Year, DateAndTime.Now.Month, 1)
                mydateto = Date.Today
                dtpFrom.Value = mydatefrom
                dtpTo.Value = mydateto
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so subtracting it from today's midnight lands on the
                ' last instant of the previous day, which the pickers show as yesterday.
                Dim span As New TimeSpan(1)
                Dim d As DateTime
                d = DateAndTime.Now.Date
                mydatefrom = d.Subtract(span)
                dtpFrom.Value = mydatefrom
                dtpTo.Value = mydatefrom
            ElseIf cboDate.Text = "Last month" Then
                mynum = 1
                mymonth = DateAndTime.Now.Month - 1
                ' In January the month becomes 0, so it is set to 12 and the year drops by one,
                ' giving 1 to 31 December of the year before.
                If mymonth = 0 Then
                    mymonth = 12
                    myyear = DateAndTime.Now.Year - 1
                Else
                    myyear = DateAndTime.Now.Year
                End If
                mydatefrom = New DateTime(myyear, mymonth, 1)
                mymonthdays = Date.DaysInMonth(myyear, mymonth)


                mydateto = New DateTime(myyear, mymonth, mymonthdays)
                dtpFrom.Value = mydatefrom
                dtpTo.Value = mydateto
            End If
            ' The bill of lading list is reloaded with whatever range the pickers now hold; errors
            ' here are swallowed.
            selectBillLadingbyETAPeriod()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnCharges_Click(sender As System.Object, e As System.EventArgs) _
    Handles btnCharges.Click
        Try
            Dim U As New UIAddcharges
            U.ShowDialog()
            ' The charge list is reloaded after the modal dialog closes so that charges added
            ' there can be chosen at once.
            loadcharges()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboChargeDescription_Click(sender As System.Object, e As System.EventArgs) _
    Handles cboChargeDescription.Click
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnContainerNo_Click(sender As System.Object, e As System.EventArgs) _
    Handles btnContainerNo.Click
        Try
            ' An empty container number skips the search.
            If (txtContainerNumber.Text = "") Then Exit Sub
            selectBillLadingContainer()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtContainerNumber_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) _
    Handles txtContainerNumber.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                btnContainerNo.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtMasterBillofLading_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) _
    Handles txtMasterBillofLading.KeyUp

        Try
            If e.KeyCode = Keys.Enter Then
                ' Enter in the master bill box runs the same path as the OK button.
                btnOK.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This handler also runs when chkbxRates changes, so toggling the box refreshes the stored
    ''' currency id, rate and symbol.
    ''' </summary>
    Private Sub cboCurrency_SelectionChangeCommitted(ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles cboCurrency.SelectionChangeCommitted, cboCurrency.SelectedIndexChanged, chkbxRates.CheckedChanged
        Try
            ' With no text the stored values are kept; text without a matching selected item makes
            ' the cast fail, and the error is swallowed.
            If (cboCurrency.Text.Length > 0) Then
                curID = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
                CurrencyRate = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
                lblCurr1.Text =
                     CType(cboCurrency.SelectedItem, freightcurrency).currencysymbol
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub selectCurCharge()
        Try

            ' The same currency values are refreshed here before the charges are filtered by
            ' curID.
            If (cboCurrency.Text.Length > 0) Then
                curID = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
                CurrencyRate = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
                lblCurr1.Text =
                     CType(cboCurrency.SelectedItem, freightcurrency).currencysymbol

            End If

            ' When the box is unchecked the charge combo is left as it is.
            If chkbxRates.Checked = True Then
                Dim Rate1 As New charge(Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                                        Nothing, "", "", Nothing, Nothing, Nothing, "", Nothing, Nothing)
                Rate1.RateCurrency = New freightcurrency(curID, "", Nothing, "", Nothing, Nothing, "", "")
                Dim A As ArrayList = Rate1.selectRateChargesbyCurrency()
                ' The combo is cleared first so that charges of a previous currency do not remain.
                Me.cboChargeDescription.Items.Clear()

                For Each C As charge In A
                    cboChargeDescription.Items.Add(C)
                Next

                ' The combo shows each charge through its chargecombo property and uses ChargeId
                ' as its value.
                cboChargeDescription.DisplayMember = "chargecombo"
                cboChargeDescription.ValueMember = "ChargeId"
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtQty_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtQty.TextChanged
        Try
            If Me.txtChargeRate.TextLength > 0 Then
                ' Amount is rate times quantity, for example 12.50 × 4 = 50.00; an empty or
                ' non-numeric quantity makes CDec throw, and the old amount stays.
                Me.txtAmount.Text = CDec(Me.txtChargeRate.Text) * CDec(Me.txtQty.Text)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkNewBL_LinkClicked(sender As System.Object, _
  ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewBL.LinkClicked
        Dim oNewEntry As New NewEntry(True)
        ' The dialog opens modally, and no list is reloaded after it closes.
        oNewEntry.ShowDialog()

    End Sub

    Private Sub lnkConvertor_LinkClicked(ByVal sender As System.Object, _
      ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkConvertor.LinkClicked
        UIConvertor.ShowDialog()
    End Sub

    Private Sub txtChargeRate_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtChargeRate.TextChanged
        Try
            If Me.txtChargeRate.TextLength > 0 Then
                ' Same calculation as the quantity handler, so a change to either box recomputes
                ' the amount.
                Me.txtAmount.Text = CDec(Me.txtChargeRate.Text) * CDec(Me.txtQty.Text)
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvCustomers_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Cursor.Current = Cursors.WaitCursor
            ' With flagSelect False the client is selected directly; otherwise the exit button,
            ' labelled as cancel, is clicked first, then the flag is cleared before the client is
            ' selected.
            If (Me.flagSelect = False) Then
                Me.selectClient()
            Else
                Me.btnExit.Text = "&Cancel estimate"
                Me.btnExit.PerformClick()
                flagSelect = False
                Me.selectClient()
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub
End Class
