' Fills and edits the charge lines of a client invoice and keeps lvResults and the total boxes in
' step with them. Lines come from the _arr estimate details or from the charge panel. btnAdd_Click
' moves the panel through its Add/Save and Edit/Update states, using the button caption as the
' state. Each row keeps a fixed column order that calc_total_amounttax, ItemExist and updatedetail
' read by index: amount at 3, levy at 4, tax at 5, line total at 6 and charge id at 9. House bills
' of lading are looked up by ETA date or by period and placed in cboHseBL as objects. calc_tax
' needs taxTableID and a selected charge before it runs.
Imports LansaVex
Partial Public Class frmClientInvoiceMCurrency
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one list row per estimate detail in _arr, with columns 0 to 12 holding text, rate,
    ''' qty, amount, levy, tax, total, client, house, charge id, type, tax table and description.
    ''' The estimate label, currency symbol, curID and CurrencyRate are overwritten on every pass,
    ''' so after the loop they hold the values of the last detail.
    ''' </summary>
    Private Sub loadestimatedetails()
        Dim lstItem As ListViewItem
        ' Any exception ends loading with a message, and rows already added stay in the list.
        Try

            For Each l As estimatedetail In _arr
                lstItem = New ListViewItem(l.mycharge.chargename + "  |  " + l.mycharge.type)
                lstItem.SubItems.Add(l.mycharge.chargeRate)
                lstItem.SubItems.Add(l.Qty)
                lstItem.SubItems.Add(l.chargeamount)
                lstItem.SubItems.Add(l.ChargeLevy)
                lstItem.SubItems.Add(l.chargetax)
                ' The line total is amount plus tax plus levy, so 1000, 161.60 and 10 give
                ' 1171.60.
                lstItem.SubItems.Add(l.chargeamount + l.chargetax + l.ChargeLevy)
                lstItem.SubItems.Add(_clID)
                lstItem.SubItems.Add(_hseID)
                lstItem.SubItems.Add(l.mycharge.chargeid)
                lstItem.SubItems.Add(l.mycharge.type)
                lstItem.SubItems.Add(l.TaxTable.taxTableID)
                lstItem.SubItems.Add(l.ChargeDescription)
                ' For a charge of type "c", the withholding percent is looked up by charge id. A
                ' found record sets whtaxPercent and ticks chkbxWHT1, and a missing one clears the
                ' box, so the checkbox follows the latest "c" charge.
                If l.mycharge.type = "c" Then
                    Dim wht As charge = New charge(l.mycharge.chargeid, "", "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                    wht = wht.selectwhtPercent
                    If Not wht Is Nothing Then
                        whtaxPercent = wht.wihtax
                        chkbxWHT1.Checked = True
                    Else
                        chkbxWHT1.Checked = False
                    End If
                End If

                ' Only these rows get an extra withholding column, which pushes the trailing 0 one
                ' place right. whtax accumulates across rows, so an amount of 500 with
                ' whtaxPercent 0.05 adds 25. Each such row also records the client for
                ' withholding.
                If chkbxWHT1.Checked And l.mycharge.type = "c" Then
                    lstItem.SubItems.Add(l.chargeamount * whtaxPercent)
                    whtax = whtax + (l.chargeamount * whtaxPercent)
                    Dim clientw As client = New client(_clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
                    clientw.InsertWithholdingTaxClient()
                End If
                ' The trailing column starts at 0. updatedetail later writes invDetailId there and
                ' finds it as the last subitem, so it works whether or not the withholding column
                ' is present.
                lstItem.SubItems.Add(0)
                Me.lblEstimateNo.Text = l.estimate.EstimateNumber
                Me.lblCurr1.Text = l.mycharge.RateCurrency.currencysymbol
                curID = l.mycharge.RateCurrency.freightcurrencyid
                CurrencyRate = l.mycharge.RateCurrency.exchangerate
                Me.cboCurrency.Text = l.mycharge.RateCurrency.currencysymbol
                lvResults.Items.Add(lstItem)
            Next
            ' Totals are recomputed both after a full load and after a failure, so the total boxes
            ' match the rows that made it into the list.
            calc_total_amounttax()
        Catch ex As Exception
            calc_total_amounttax()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    Private Sub loadcharges()
        ld.LoadBillableCharges(Me.cboChargeDescription)
    End Sub
    Private Sub loadBanks()
        ld.loadbanksByCurrency(Me.cboBank1, curID)
    End Sub
    Private Sub loadBDcharges()
        ld.loadInvoicecharges(Me.cboBreakdownDescription, 1)
    End Sub
    ''' <summary>
    ''' Shows exactly one of the bill-of-lading and ETA panels, depending on rbBL.
    ''' </summary>
    Private Sub rbBL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBL.CheckedChanged
        If rbBL.Checked = True Then
            pnlBillOfLading.Visible = True
            pnlETA.Visible = False
        Else
            pnlETA.Visible = True
            pnlBillOfLading.Visible = False
        End If

    End Sub

    Private Sub dtpETA_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpETA.CloseUp
        selectBillLading()
    End Sub

    ''' <summary>
    ''' Refills cboHseBL with the houses whose ETA falls on the picked date. The list is cleared
    ''' first, so a date with no houses leaves it empty after the message.
    ''' </summary>
    Private Sub selectBillLading()
        Try
            Me.cboHseBL.Items.Clear()
            Dim h As norrarix = New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, #12:00:00 AM#, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #12:00:00 AM#, #12:00:00 AM#, Nothing, "PREPAID", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing, "", "", "", "", "", Nothing)

            ' Only the date part is passed, so the time held by the picker has no effect on the
            ' lookup.
            Dim dtA As Date = Me.dtpETA.Value.Date
            Dim _arrList As ArrayList = h.selectETABillLading(dtA)
            If _arrList.Count = 0 Then
                MsgBox("No House found for this ETA", MsgBoxStyle.Information)
                Return
            End If
            Me.PictureBox1.Visible = True
            For Each i As norrarix In _arrList
                Me.cboHseBL.Items.Add(i)
            Next
            ' Items are norrarix objects, so SelectedItem gives an norrarix, and DisplayMember
            ' picks the shown text.
            Me.cboHseBL.DisplayMember = "housecombo"
            Me.cboHseBL.ValueMember = "norrarixid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Works like selectBillLading but for the range from dtpFrom to dtpTo, with both ends cut to
    ''' whole dates.
    ''' </summary>
    Private Sub selectBillLadingbyETAPeriod()
        Try
            Me.cboHseBL.Items.Clear()
            Dim h As norrarix = New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, #12:00:00 AM#, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #12:00:00 AM#, #12:00:00 AM#, Nothing, "PREPAID", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing, "", "", "", "", "", Nothing)

            Dim _arrList As ArrayList = h.selectETAPeriodBOL(Me.dtpFrom.Value.Date, Me.dtpTo.Value.Date)
            If _arrList.Count = 0 Then
                MsgBox("No House found for this Period", MsgBoxStyle.Information)
                Return
            End If
            Me.PictureBox1.Visible = True
            For Each i As norrarix In _arrList
                Me.cboHseBL.Items.Add(i)
            Next
            Me.cboHseBL.DisplayMember = "housecombo"
            Me.cboHseBL.ValueMember = "norrarixid"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Requires a master bill of lading first. It then loads houses for it and runs the house
    ''' selection handler as though the user had committed a choice.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtMasterBillofLading.Text = "" Then
            MBLError()
            Return
        End If
        selectBillLadingMBL()
        cboHseBL_SelectionChangeCommitted(sender, e)
    End Sub
    ''' <summary>
    ''' Sets or clears the error marker on the master bill box; setting an empty string removes the
    ''' icon.
    ''' </summary>
    Private Sub MBLError()
        If txtMasterBillofLading.Text = "" Then
            ErrorProvider1.SetError(txtMasterBillofLading, "Please enter Master Bill of Lading")
        Else
            ErrorProvider1.SetError(txtMasterBillofLading, "")
        End If
    End Sub

    ''' <summary>
    ''' Marks each empty required field (house, charge, amount) and clears the marker on filled
    ''' ones, so calling it again after edits brings every marker up to date.
    ''' </summary>
    Private Sub myerrors()

        If cboHseBL.Text = "" Then
            ErrorProvider1.SetError(cboHseBL, "Please select House Bill of lading")
        Else
            ErrorProvider1.SetError(cboHseBL, "")
        End If
        If cboChargeDescription.Text = "" Then
            ErrorProvider1.SetError(cboChargeDescription, "Please select a charge")
        Else
            ErrorProvider1.SetError(cboChargeDescription, "")
        End If

        If txtAmount.Text = "" Then
            ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            ErrorProvider1.SetError(txtAmount, "")
        End If
    End Sub

    ''' <summary>
    ''' Handles KeyUp, not TextChanged: on each key release it looks up a house by the typed text
    ''' and reads that house's ocean master.
    ''' </summary>
    Private Sub cboHseBL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHseBL.KeyUp
        Try

            Dim c As String
            c = Me.cboHseBL.Text
            Dim ho As norrarix = New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, #12:00:00 AM#, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #12:00:00 AM#, #12:00:00 AM#, Nothing, "PREPAID", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing, "", "", "", "", "", Nothing)
            ho = ho.selectHouseByHseLading(c)
            Dim oc As OceanMaster = New OceanMaster(0, #12:00:00 AM#, "", 0, "", "", #12:00:00 AM#, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, #12:00:00 AM#, "", "", Nothing, "", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            oc = ho.oceanmaster
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds an invoice object holding the current client from _clID, the house from _hseID and
    ''' the signed-in user.
    ''' </summary>
    Sub firstSave()
        Dim inc As clientinvoice = New clientinvoice(0, 0, Nothing, Nothing, Nothing, "", #12:00:00 AM#, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, #12:00:00 AM#, 0, Nothing, Nothing, 0, 0, #12:00:00 AM#, Nothing, 0, Nothing, "", 0, False, Nothing)
        Dim ho As norrarix = New norrarix(_hseID, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, #12:00:00 AM#, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #12:00:00 AM#, #12:00:00 AM#, Nothing, "PREPAID", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing, "", "", "", "", "", Nothing)
        Dim cl As client = New client(_clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
        inc.client = cl
        inc.norrarix = ho
        inc.user = Me.auser
    End Sub


    ''' <summary>
    ''' The caption is the state. Add opens the panel and becomes Save; Edit opens it and becomes
    ''' Update; Update and Save commit and return to Add. While the panel is open, the list and the
    ''' house and ETA pickers are disabled so the charge being entered keeps its context.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Select Case btnAdd.Text
            Case "&Add"
                Me.pnlCharges.Enabled = True
                Me.btnAdd.Text = "&Save"
                Me.cboChargeDescription.Focus()
                Me.btnDelete.Text = "&Cancel"
                Me.btnDelete.Enabled = True
                lvResults.Enabled = False
                Me.cboHseBL.Enabled = False
                Me.dtpETA.Enabled = False
                Me.txtInvoiceNumber.Enabled = False
                Me.chkbxSupplementary.Enabled = False
                Me.first_save = False
                ' Quantity defaults to 1 for a new charge, and the charge box starts blank.
                Me.txtQty.Text = 1
                Me.cboChargeDescription.Text = ""
            Case "&Edit"
                Me.pnlCharges.Enabled = True
                Me.btnAdd.Text = "&Update"
                Me.txtAmount.Focus()
                Me.btnDelete.Text = "&Cancel"
                lvResults.Enabled = False
                Me.cboHseBL.Enabled = False
                Me.dtpETA.Enabled = False

            Case "&Update"
                updatedetail()

                ' After an update the amount box is emptied, while the Save branch below resets it
                ' to 0.
                Me.btnAdd.Text = "&Add"
                Me.txtAmount.Text = ""
                Me.pnlCharges.Enabled = False
                lvResults.Enabled = True
            Case "&Save"
                If Me.txtAmount.Text = "" Then
                    MsgBox("Please enter charge amount", MsgBoxStyle.OkOnly, "Charge Amount")
                    Exit Sub
                End If
                ' The row count taken before adding tells whether addInvoiceDetails appended a
                ' row.
                Dim before As Integer = lvResults.Items.Count
                addInvoiceDetails()
                ' A merge into an existing line adds no row, so only a new charge is checked by row count.
                If lvResults.Items.Count = before AndAlso Not ItemExist(New ListViewItem) Then Exit Sub
                Me.pnlCharges.Enabled = False
                Me.btnAdd.Text = "&Add"
                lvResults.Enabled = True
                Me.txtAmount.Text = "0"
                Me.txtQty.Text = 1
                ' Final OK becomes available once a charge has been saved.
                Me.btnFinalOK.Enabled = True

        End Select

    End Sub
    ''' <summary>
    ''' Sums the amount, levy and tax columns of every row, then adds BankChargeRate as a fraction
    ''' of the grand total. For example, amount 1000, levy 10 and tax 161.60 give 1171.60, and a
    ''' rate of 0.01 makes it 1183.316. A row whose text in those columns is not numeric stops the
    ''' sum before any box is written.
    ''' </summary>
    Private Sub calc_total_amounttax()
        Try
            Dim sum As Decimal = 0
            Dim levy As Decimal = 0
            Dim tax As Decimal = 0
            For Each lst As ListViewItem In lvResults.Items
                sum = sum + CDec(lst.SubItems(3).Text)
                levy = levy + CDec(lst.SubItems(4).Text)
                tax = tax + CDec(lst.SubItems(5).Text)
            Next
            Me.txtInvoiceamount.Text = sum
            Me.txtInvoiceTax.Text = tax
            Me.txtLevy.Text = levy
            Me.txtTotalInvoiceAmount.Text = sum + tax + levy
            Me.txtTotalInvoiceAmount.Text = CDec(Me.txtTotalInvoiceAmount.Text) + CDec(Me.txtTotalInvoiceAmount.Text) * BankChargeRate
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Computes the levy first and then the tax on amount plus levy, so the levy is taxed too: 1000
    ''' with a levy of 10 is taxed on 1010. It builds a row from the panel values. When ItemExist
    ''' finds the row with the same charge id, it rewrites that row in place; the newly built row is
    ''' not added to the list.
    ''' </summary>
    Private Sub updatedetail()
        Try
            calc_Levy(CDec(Me.txtAmount.Text))
            calc_tax(CDec(Me.txtAmount.Text) + totLevy)
            Dim lstitem As ListViewItem = New ListViewItem(Me.cboChargeDescription.Text)
            With lstitem.SubItems
                .Add(Me.txtChargeRate.Text)
                .Add(Me.txtQty.Text)
                .Add(Me.txtAmount.Text)
                .Add(totLevy)
                .Add(tottax)
                .Add(CDec(Me.txtAmount.Text) + CDec(tottax) + totLevy)
                .Add(_clID)
                .Add(_hseID)
                .Add(Me.lblChargeId.Text)
                .Add(Me.chargetype)
                .Add(Me.taxTableID)
                .Add(Me.txtDetails.Text)
                If Me.chkbxWHT1.Checked And Me.chargetype = "c" Then
                    .Add(expAmount * whtaxPercent)
                    whtax = whtax + (expAmount * whtaxPercent)
                    Dim clientw As client = New client(_clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
                    clientw.InsertWithholdingTaxClient()
                End If
                .Add(0)

            End With
            ' ItemExist swaps lstitem for the list's own row, so the assignments below change what
            ' the list shows.
            If ItemExist(lstitem) = True Then
                lstitem.SubItems.Item(3).Text = CDec(Me.txtAmount.Text)
                ' Levy and tax are recomputed from the stored amount so that columns 4 to 6 agree
                ' with it.
                calc_Levy(CDec(lstitem.SubItems.Item(3).Text))
                calc_tax(CDec(lstitem.SubItems.Item(3).Text) + totLevy)
                lstitem.SubItems.Item(6).Text = CDec(lstitem.SubItems.Item(3).Text) + CDec(tottax) + totLevy
                lstitem.SubItems.Item(4).Text = totLevy
                lstitem.SubItems.Item(5).Text = tottax
                lstitem.SubItems.Item(9).Text = Me.lblChargeId.Text

                lstitem.SubItems.Item(2).Text = CDec(Me.txtQty.Text)
                lstitem.SubItems.Item(1).Text = Me.txtChargeRate.Text
                lstitem.SubItems.Item(12).Text = Me.txtDetails.Text
                ' The last column holds the invoice detail id, and indexing from Count finds it
                ' whether or not the withholding column exists.
                lstitem.SubItems.Item(lstitem.SubItems.Count - 1).Text = Me.invDetailId
            End If
            calc_total_amounttax()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Compares the charge id in column 9 with lblChargeId and returns the first matching row
    ''' through the ByRef argument. Rows with the same charge id are therefore treated as one line,
    ''' and an empty list returns False.
    ''' </summary>
    Private Function ItemExist(ByRef lstT As ListViewItem) As Boolean
        Try
            For Each lst As ListViewItem In lvResults.Items
                If lst.SubItems.Item(9).Text = Me.lblChargeId.Text Then
                    lstT = lst
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Reads the entries of the tax table in taxTableID and adds only the non-levy ones into
    ''' tottax. tottax is reset first so that repeated calls do not pile up, and an empty table
    ''' gives 0.
    ''' </summary>
    Private Sub calc_tax(ByVal amt As Decimal)
        Try

            Me.tottax = 0.0
            Dim tt As taxTableEntry = New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            tt.taxTable = New taxtable(Me.taxTableID, "", Nothing)
            Dim arr As ArrayList = tt.selecttaxTableEntry()
            For Each tte As taxTableEntry In arr
                ' This reads the selected charge in cboChargeDescription, so with no selection the
                ' loop stops at the first entry and tottax stays 0.
                Dim c As charge = New charge(CType(Me.cboChargeDescription.SelectedItem, charge).chargeid, "", "", CType(Me.cboChargeDescription.SelectedItem, charge).taxable, 0, Nothing, 0, New taxtable(Me.taxTableID, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                If tte.Levy = False Then
                    ' Each tax entry is used as a multiplier and the running total is rounded to 2
                    ' places after every addition. For example, entries of 0.16 and 0.02 on 1010
                    ' give 161.60 + 20.20 = 181.80. Convert.ToDecimal keeps each product at decimal
                    ' precision.
                    Me.tottax = Math.Round(Me.tottax + Convert.ToDecimal(amt * tte.taxValue), 2)
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub
End Class
