' Builds a shipper invoice for an ocean import shipment and can convert its totals to a chosen
' freight currency. The user finds the shipment by master bill of lading or container number. That
' lookup sets OmID and shipperID and fills cboShipper, and addInvoice then saves an invoice header
' and keeps its id in invID. Charges are entered into lvResults, which is the working copy of the
' invoice lines. calc_tax leaves its result in the shared tottax field, and calc_total_amounttax
' sums the list into the total boxes. btnFinalOK_Click writes the header with its totals
' multiplied by CurrencyRate, then writes one detail per list row. The captions of btnAdd,
' btnDelete and btnExit act as the form's state and are compared as exact strings.
Imports LansaVex
Imports ComponentFactory.Krypton.Toolkit
Public Class frmShipperInvoiceMCurrency

    ''' <summary>
    ''' User built from myuserid with fixed permission flags. It is passed to the ocean master
    ''' lookups and set as the user on every invoice header this form creates or edits.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", _
  True, True, True, True, True, True, _
  False, False, False, False, False, False, False, False, False, False, False, False, _
  False, False, False, False, False, False, _
  True, True, False, True, True, _
  False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Result of the most recent calc_tax call. Callers read it right after calling calc_tax, so
    ''' any other call in between would overwrite it.
    ''' </summary>
    Dim tottax As Decimal = 0.0
    Dim first_save As Boolean = True
    ''' <summary>
    ''' Type of the charge last picked in cboChargeDescription; new rows store it in column 9, which
    ''' btnFinalOK_Click passes on as the charge type.
    ''' </summary>
    Dim chargetype As Char

    ''' <summary>
    ''' Estimate details found by estimate(); loadestimatedetails copies them into the list.
    ''' </summary>
    Dim _arr As ArrayList
    ''' <summary>
    ''' Freight currency id passed to editshipperinvoice; starts at 1 until a currency is picked in
    ''' cboCurrency.
    ''' </summary>
    Dim curID As Integer = 1
    ''' <summary>
    ''' Multiplier applied to the header totals on final save; the default of 1 leaves amounts
    ''' unchanged.
    ''' </summary>
    Dim CurrencyRate As Decimal = 1
    ''' <summary>
    ''' Shipping agent id set by the shipper lookups; when several agents match, the last one in the
    ''' result wins.
    ''' </summary>
    Private shipperID As Integer = 0
    ''' <summary>
    ''' Ocean master id set by the bill of lading and container lookups; when several masters match,
    ''' the last one wins.
    ''' </summary>
    Private OmID As Integer = 0
    ''' <summary>
    ''' Id of the invoice header. A nonzero value at load causes its saved details to be shown,
    ''' addInvoice sets it, and cancel and final save use it.
    ''' </summary>
    Private invID As Integer

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' Opens an existing invoice. Setting invID here makes the Load handler read its saved lines.
    ''' The "Clo&amp;se" caption means btnExit only closes the form and never deletes this invoice.
    ''' </summary>
    Public Sub New(ByVal hseid As Integer, ByVal hseBL As String, ByVal pinvid As Integer,
                   ByVal pclient As String, ByVal invdate As DateTime, ByVal pinvoice As String, ByVal clid As Integer)
        InitializeComponent()
        lblOceanhseId.Text = hseid
        invID = pinvid
        lblClientId.Text = clid
        lblhousebilloflading.Text = hseBL
        txtInvoiceNumber.Text = pinvoice
        dtpInvoiceDate.Value = invdate
        ' Final save stays off until a charge is saved or an estimate is used.
        btnFinalOK.Enabled = False
        btnExit.Text = "Clo&se"

    End Sub

    ''' <summary>
    ''' btnExit carries "&amp;Cancel Invoice" only after addInvoice has created a header. In that
    ''' state exit deletes that header by invID, and the form stays open unless deleteshipperinvoice
    ''' returns 1. Any other caption simply closes the form.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        If btnExit.Text = "&Cancel Invoice" Then
            ' Only the invoice id matters for the delete; the other constructor arguments are
            ' placeholders.
            Dim shipinv As New shipperinvoice(invID, 0, Nothing, Nothing, Nothing, "", #12:00:00 AM#, "", "", 0, 0, "", 0, 0)
            If shipinv.deleteshipperinvoice() = 1 Then
                cboShipper.Enabled = True
                btnExit.Text = "E&xit"
                txtInvoiceNumber.Text = ""
                btnAdd.Enabled = False
                GroupBox2.Enabled = False
                btnFinalOK.Enabled = False
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Existing lines load before the charge and currency combos are filled. The default currency
    ''' name is then shown, and if that lookup fails the label is left as it was.
    ''' </summary>
    Private Sub shipperinvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If invID <> 0 Then
            loadshipperinvoicedetails()
        End If
        loadcharges()
        loadcurrencies()
        Dim cur As New currency(0, "")
        Try
            cur = cur.selectcurrency()
            lblCurr1.Text = cur.currencyname
        Catch ex As Exception
        End Try


    End Sub

    Private Sub loadcurrencies()
        Dim sti As New loadsticombos
        sti.loadfreightcurrencies(cboCurrency)
    End Sub

#Region "shipperinvoicedetail"
    ''' <summary>
    ''' Reads the saved lines of invoice invID through a detail object whose invoice carries only
    ''' that id. Each line becomes a ten-column row: name, rate, qty, amount, tax, total, client id,
    ''' house id, charge id, type. Any exception is swallowed, so a failure can leave a partly
    ''' filled list.
    ''' </summary>
    Private Sub loadshipperinvoicedetails()
        Try
            Dim shpinvdet As New shipperinvoicedetail(0, 0, 0, 0, New shipperinvoice(invID, 0, Nothing, Nothing, Nothing, "", #12:00:00 AM#, "", "", 0, 0, "", 0, 0), Nothing)
            Dim sh As ArrayList = shpinvdet.selectshippershipperinvoicedetail()
            For Each s As shipperinvoicedetail In sh
                Dim lstItem As New ListViewItem(s.mycharge.chargename)
                lstItem.SubItems.Add(s.mycharge.chargeRate)
                lstItem.SubItems.Add(s.Qty)
                lstItem.SubItems.Add(s.chargeamount)
                lstItem.SubItems.Add(s.chargetax)
                lstItem.SubItems.Add(s.totalCharge)
                lstItem.SubItems.Add(lblClientId.Text)
                lstItem.SubItems.Add(lblOceanhseId.Text)
                lstItem.SubItems.Add(s.mycharge.chargeid)
                lstItem.SubItems.Add(s.mycharge.type)
                lvResults.Items.Add(lstItem)
            Next
            ' Totals are recomputed from the list rather than read from the saved header.
            Call calc_total_amounttax()

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "estimates"
    ''' <summary>
    ''' Looks up estimate lines for the current client and house ids with the flag 1. The link that
    ''' imports them is shown only when at least one line is found.
    ''' </summary>
    Private Sub estimate()
        Dim eDet As New estimatedetail(0, 0, 0, 0, Nothing, Nothing, 1, "", 0, Nothing)
        _arr = eDet.selectestimatedetail(lblClientId.Text, lblOceanhseId.Text, 1)

        If _arr Is Nothing OrElse _arr.Count = 0 Then
            lnkEstimates.Visible = False
            Exit Sub
        Else
            lnkEstimates.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Appends each estimate line from _arr to the list and recalculates totals. lblEstimateNo ends
    ''' up holding the estimate id of the last line, and btnFinalOK_Click later uses it to offer
    ''' deleting that estimate.
    ''' </summary>
    Private Sub loadestimatedetails()
        Try
            For Each legDet As estimatedetail In _arr
                Dim lstItem As New ListViewItem(legDet.mycharge.chargename & "  |  " & legDet.mycharge.type)
                lstItem.SubItems.Add(legDet.chargeamount)
                lstItem.SubItems.Add(legDet.chargetax)
                lstItem.SubItems.Add(legDet.totalCharge)
                lstItem.SubItems.Add(lblClientId.Text)
                lstItem.SubItems.Add(lblOceanhseId.Text)
                lstItem.SubItems.Add(legDet.mycharge.chargeid)
                lstItem.SubItems.Add(legDet.mycharge.type)
                lblEstimateNo.Text = legDet.estimate.estimateid
                lvResults.Items.Add(lstItem)
            Next
            Call calc_total_amounttax()

        Catch ex As Exception

        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Fills the charge combo with invoice charges (argument 1). cboChargeDescription_Click calls
    ''' this again unless chkbxRates is checked, so it does not overwrite a list loaded for a rate
    ''' currency.
    ''' </summary>
    Private Sub loadcharges()
        Dim sti As New loadsticombos
        sti.loadInvoicecharges(cboChargeDescription, 1)

    End Sub

    ''' <summary>
    ''' Shows the bill of lading panel when rbBL is checked and the ETA panel otherwise; exactly one
    ''' of the two panels is visible.
    ''' </summary>
    Private Sub rbBL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBL.CheckedChanged
        If rbBL.Checked = True Then
            pnlBillOfLading.Visible = True
            pnlETA.Visible = False
        Else
            pnlETA.Visible = True : pnlBillOfLading.Visible = False
        End If
    End Sub

#Region "shipper"
    ''' <summary>
    ''' Lists shipping agents with an ETA between the date parts of dtpFrom and dtpTo. The binding
    ''' is cleared before Items.Clear because a bound ComboBox does not allow its Items to be
    ''' changed. An empty result leaves the combo empty.
    ''' </summary>
    Private Sub selectShipperbyETAPeriod()
        Try
            cboShipper.DataSource = Nothing
            cboShipper.Items.Clear()
            Dim sa As New shippingagent(0, "", "", "", "", "", "", "", "")
            Dim arr As ArrayList = sa.selectmastershipperETA(dtpFrom.Value.Date, dtpTo.Value.Date)
            If arr.Count = 0 Then
                Exit Sub
            End If
            cboShipper.DataSource = arr
            cboShipper.DisplayMember = "name"
            cboShipper.ValueMember = "shippingagentid"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same clearing as the ETA lookup, but by container number. shipperID is taken from the last
    ''' matching agent before the combo is bound, so addInvoice sees the id even if the combo shows
    ''' a different agent first.
    ''' </summary>
    Private Sub selectShipperbyContNo()

        Try
            cboShipper.DataSource = Nothing
            cboShipper.Items.Clear()
            Dim sa As New shippingagent(0, "", "", "", "", "", "", "", "")
            Dim arr As ArrayList = sa.selectmastershipperContainerNo(txtContainerNumber.Text)
            If arr.Count = 0 Then
                Exit Sub
            End If
            For Each s As shippingagent In arr
                shipperID = s.shippingagentid
            Next
            cboShipper.DataSource = arr
            cboShipper.DisplayMember = "name"
            cboShipper.ValueMember = "shippingagentid"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does not clear the combo first, so when nothing matches the previous binding and shipperID
    ''' stay as they were.
    ''' </summary>
    Private Sub selectShipperbyBL()
        Try
            Dim sa As New shippingagent(0, "", "", "", "", "", "", "", "")
            Dim arr As ArrayList = sa.selectmastershipperbyBL(txtMasterBillofLading.Text)
            If arr.Count = 0 Then
                Exit Sub
            End If
            For Each s As shippingagent In arr
                shipperID = s.shippingagentid
            Next
            cboShipper.DataSource = arr
            cboShipper.DisplayMember = "name"
            cboShipper.ValueMember = "shippingagentid"
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Master Bill of Lading"
    ''' <summary>
    ''' The order matters. selectBillLadingMBL sets OmID and enables Add, selectShipperbyBL sets
    ''' shipperID and fills cboShipper, and addInvoice needs both ids plus shipper text. Clearing
    ''' the box afterwards disables btnOK through its TextChanged handler.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtMasterBillofLading.Text = "" Then
            Call MBLError() : Exit Sub
        End If
        Call selectBillLadingMBL()
        Call selectShipperbyBL()
        Call addInvoice()
        Me.txtMasterBillofLading.Text = ""

    End Sub

    ''' <summary>
    ''' Sets the error marker when the master bill of lading box is empty and clears it otherwise.
    ''' </summary>
    Private Sub MBLError()
        If txtMasterBillofLading.Text = "" Then
            ErrorProvider1.SetError(txtMasterBillofLading, "Please enter Master Bill of Lading")
        Else
            ErrorProvider1.SetError(txtMasterBillofLading, "")
        End If
    End Sub

    ''' <summary>
    ''' Searches import masters by the trimmed bill number. The OceanMaster instance only carries
    ''' auser and placeholder values for the query. No match disables Add; otherwise Add is enabled
    ''' and OmID takes the last match.
    ''' </summary>
    Private Sub selectBillLadingMBL()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim omaster As New OceanMaster(0, Nothing, "", 0, "", "", Nothing, _
                                      Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, _
                                      Nothing, "Expected", Nothing, Nothing, "", auser, _
                                      Nothing, "", "", Nothing, "", Nothing, Nothing, _
                                      Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, _
                                      0, False, 0, 0, Nothing, False, Nothing, "", 7)
            Dim billno As String = txtMasterBillofLading.Text.Trim
            Dim ocarr As ArrayList = omaster.selectmasterbybilloflading(billno, "Import")
            If ocarr.Count = 0 Then
                Me.btnAdd.Enabled = False
            Else
                btnAdd.Enabled = True
                For Each o As OceanMaster In ocarr
                    OmID = o.oceanmasterid
                Next
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Same as selectBillLadingMBL, but searches by trimmed container number without the import
    ''' filter.
    ''' </summary>
    Private Sub selectBillLadingContainer()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim omaster As New OceanMaster(0, Nothing, "", 0, "", "", Nothing, _
                                      Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, _
                                      Nothing, "Expected", Nothing, Nothing, "", auser, _
                                      Nothing, "", "", Nothing, "", Nothing, Nothing, _
                                      Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, _
                                      0, False, 0, 0, Nothing, False, Nothing, "", 7)
            Dim contno As String = txtContainerNumber.Text.Trim
            Dim ocarr As ArrayList = omaster.selectmasterbycontainernumber(contno)
            If ocarr.Count = 0 Then
                Me.btnAdd.Enabled = False
            Else
                btnAdd.Enabled = True
                For Each o As OceanMaster In ocarr
                    OmID = o.oceanmasterid
                Next
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets or clears an error marker for each of the shipper, charge and amount fields
    ''' independently, so every empty field is flagged at once.
    ''' </summary>
    Private Sub myerrors()
        If cboShipper.Text = "" Then
            Me.ErrorProvider1.SetError(cboShipper, "Please select House Bill of lading")
        Else
            Me.ErrorProvider1.SetError(cboShipper, "")
        End If
        If cboChargeDescription.Text = "" Then
            Me.ErrorProvider1.SetError(cboChargeDescription, "Please select a charge")
        Else
            Me.ErrorProvider1.SetError(cboChargeDescription, "")
        End If
        If txtAmount.Text = "" Then
            Me.ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            Me.ErrorProvider1.SetError(txtAmount, "")
        End If
    End Sub

#Region "Save"
    ''' <summary>
    ''' Assembles the same header objects that addInvoice builds, using the current shipperID, OmID
    ''' and auser. The result is held only in a local variable.
    ''' </summary>
    Public Sub firstSave()
        Dim shinv As New shipperinvoice(0, 0, Nothing, Nothing, Nothing, "", #12:00:00 AM#, "", "", 0, 0, "", 0, 0)
        Dim omas As New OceanMaster(OmID, Nothing, "", 0, "", "", Nothing, _
                                      Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, _
                                      Nothing, "Expected", Nothing, Nothing, "", Nothing, _
                                      Nothing, "", "", Nothing, "", Nothing, Nothing, _
                                      Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, _
                                      0, False, 0, 0, Nothing, False, Nothing, "", 7)

        Dim shagn As New shippingagent(shipperID, "", "", "", "", "", "", "", "")
        shinv.shipper = shagn
        shinv.oceanmaster = omas
        shinv.user = auser
    End Sub

#End Region

    ''' <summary>
    ''' The caption is the entry state. "&amp;Add" opens a new charge and becomes "&amp;Save".
    ''' "&amp;Edit" is set by lvResults_Click and becomes "&amp;Update". "&amp;Save" and
    ''' "&amp;Update" commit the entry and return to "&amp;Add". While editing, the list, shipper
    ''' and ETA controls are locked so the selection cannot change mid-entry.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlCharges.Enabled = True
                btnAdd.Text = "&Save" : cboChargeDescription.Focus()
                btnDelete.Text = "&Cancel" : btnDelete.Enabled = True
                lvResults.Enabled = False
                cboShipper.Enabled = False
                dtpETA.Enabled = False
                txtInvoiceNumber.Enabled = False
                chkbxSupplementary.Enabled = False
                first_save = False
            Case "&Edit"
                pnlCharges.Enabled = True
                btnAdd.Text = "&Update" : txtAmount.Focus()
                btnDelete.Text = "&Cancel"
                lvResults.Enabled = False

                cboShipper.Enabled = False
                dtpETA.Enabled = False

            Case "&Update"
                updatedetail()
                lvResults.Enabled = True
                btnDelete.Enabled = False
                btnAdd.Text = "&Add"
                txtAmount.Text = ""
                pnlCharges.Enabled = False
            Case "&Save"
                ' A blank amount is rejected here because addshipperinvoicedetails converts it
                ' with CDec.
                If txtAmount.Text = "" Then
                    MsgBox("Please enter charge amount", MsgBoxStyle.OkOnly, "Charge Amount")
                    Exit Sub
                End If
                addshipperinvoicedetails()
                pnlCharges.Enabled = False
                btnAdd.Text = "&Add"
                lvResults.Enabled = True
                txtAmount.Text = ""
                btnFinalOK.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Sums column 3 (amount) and column 4 (tax) over every row. Rows with amounts 100 and 50 and
    ''' taxes 15 and 7.5 give 150, 22.5 and a total of 172.5. CDec throws on a blank or non-numeric
    ''' cell.
    ''' </summary>
    Private Sub calc_total_amounttax()
        Dim ttax As Decimal = 0
        Dim tAmount As Decimal = 0
        Dim itmCount As Integer = 1
        For Each itm As ListViewItem In lvResults.Items
            tAmount += CDec(itm.SubItems(3).Text)
            ttax += CDec(itm.SubItems(4).Text)
        Next

        txtInvoiceamount.Text = tAmount
        txtInvoiceTax.Text = ttax
        txtTotalInvoiceAmount.Text = tAmount + ttax
    End Sub

    ''' <summary>
    ''' Builds a temporary row, and ItemExist swaps it for the existing row with the same charge id.
    ''' That row's amount is replaced, not added to, and its tax is recomputed. With amount 200 and
    ''' one 0.15 tax, tax is 30 and total 230. If no row matches, the temporary row is dropped and
    ''' nothing is added.
    ''' </summary>
    Private Sub updatedetail()
        Try
            Call calc_tax(txtAmount.Text)
            Dim lstitem As New ListViewItem((cboChargeDescription.Text))
            With lstitem.SubItems
                .Add(txtChargeRate.Text)
                .Add(txtQty.Text)
                .Add(txtAmount.Text)
                .Add(tottax)
                .Add(CDec(txtAmount.Text) + CDec(tottax))
                .Add(lblClientId.Text)
                .Add(lblOceanhseId.Text)
                .Add(lblChargeId.Text)
            End With
            If ItemExist(lstitem) Then
                lstitem.SubItems(3).Text = CDec(txtAmount.Text)
                ' calc_tax reads the charge currently selected in the combo to decide whether the
                ' charge is taxable.
                Call calc_tax(lstitem.SubItems(3).Text)
                lstitem.SubItems(5).Text = CDec(lstitem.SubItems(3).Text) + CDec(tottax)
                lstitem.SubItems(4).Text = tottax
                lstitem.SubItems(8).Text = lblChargeId.Text
                ' Quantity is overwritten only when one is entered; a blank box keeps the old
                ' value.
                If txtQty.Text.Length > 0 Then lstitem.SubItems(2).Text = CDec(txtQty.Text)
                lstitem.SubItems(1).Text = txtChargeRate.Text
            End If
            Call calc_total_amounttax()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds the entered charge as a new ten-column row, or merges it into the row with the same
    ''' charge id if the user says Yes. A merge adds amount and quantity (a blank old quantity
    ''' counts as 0) and recomputes tax on the new sum. Existing 100 plus 50 at a 0.1 tax gives 150,
    ''' tax 15, total 165. Answering No adds nothing.
    ''' </summary>
    Private Sub addshipperinvoicedetails()
        Call calc_tax(txtAmount.Text)
        Dim lstitem As New ListViewItem((cboChargeDescription.Text))
        With lstitem.SubItems
            .Add(txtChargeRate.Text)
            .Add(txtQty.Text)
            .Add(txtAmount.Text)
            .Add(tottax)
            .Add(CDec(txtAmount.Text) + CDec(tottax))
            .Add(lblClientId.Text)
            .Add(lblOceanhseId.Text)
            .Add(lblChargeId.Text)
            .Add(chargetype)
        End With
        If ItemExist(lstitem) Then
            If MessageBox.Show(lstitem.SubItems(0).Text & " Aready Exist" & vbCrLf & "Do you wish to add to it", "Item Exist", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                lstitem.SubItems(3).Text = CDec(txtAmount.Text) + CDec(lstitem.SubItems(3).Text)
                Call calc_tax(lstitem.SubItems(3).Text)
                If txtQty.Text.Length > 0 Then lstitem.SubItems(2).Text = CDec(txtQty.Text) + If(lstitem.SubItems(2).Text = "", 0D, CDec(lstitem.SubItems(2).Text))
                lstitem.SubItems(5).Text = CDec(lstitem.SubItems(3).Text) + CDec(tottax)
                lstitem.SubItems(4).Text = tottax
                lstitem.SubItems(8).Text = lblChargeId.Text
                lstitem.SubItems(1).Text = txtChargeRate.Text
            End If
        Else
            Me.lvResults.Items.Add(lstitem)
        End If
        Call calc_total_amounttax()
    End Sub

    ''' <summary>
    ''' ByRef lets a match replace the caller's temporary item with the live row, so later edits
    ''' change the list in place. Only column 8, the charge id, is compared with lblChargeId, and
    ''' the first match wins.
    ''' </summary>
    Private Function ItemExist(ByRef lstT As ListViewItem) As Boolean
        For Each i As ListViewItem In lvResults.Items
            If i.SubItems(8).Text = lblChargeId.Text Then
                lstT = i
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Resets tottax and adds amt × rate for every tax returned by searchtax(" "). When the
    ''' selected charge has taxable = 0, each rate is set to 0 first. Taxes of 0.1 and 0.05 on 100
    ''' give 15. An exception stops the loop and leaves the partial sum.
    ''' </summary>
    Private Sub calc_tax(ByVal amt As Decimal)
        Try
            tottax = 0.0
            Dim tx As New tax(0, "", 0)
            Dim arr As ArrayList = tx.searchtax(" ")
            For Each t As tax In arr
                Dim charge As charge = New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", "", CType(cboChargeDescription.SelectedItem, charge).taxable, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                If charge.taxable = 0 Then
                    t.taxrate = 0
                End If
                tottax += (amt * t.taxrate)
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Also handles SelectedIndexChanged, so changing the selection in code runs it too. It copies
    ''' the charge id, type and rate into fields. When a quantity is present the amount is
    ''' recomputed, so qty 3 at rate 25 gives 75.
    ''' </summary>
    Private Sub cboChargeDescription_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.SelectedIndexChanged, cboChargeDescription.SelectionChangeCommitted
        Dim charge As charge = New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", CType(cboChargeDescription.SelectedItem, charge).type, 0, CType(cboChargeDescription.SelectedItem, charge).chargeRate, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
        lblChargeId.Text = charge.chargeid
        chargetype = charge.type
        txtChargeRate.Text = charge.chargeRate
        If txtQty.Text.Length > 0 Then
            txtAmount.Text = (CDec(txtQty.Text) * CDec(txtChargeRate.Text))
        End If
    End Sub

    ''' <summary>
    ''' "&amp;Cancel" leaves edit mode without changing the list. "&amp;Delete" removes the first
    ''' selected row and re-totals. With no selection, SelectedItems(0) throws and the exception is
    ''' ignored.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try

            If btnDelete.Text = "&Cancel" Then
                pnlCharges.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnDelete.Enabled = False

            ElseIf btnDelete.Text = "&Delete" Then
                lvResults.SelectedItems(0).Remove()
                Call calc_total_amounttax()
                btnAdd.Text = "&Add"
                pnlCharges.Enabled = False
                btnDelete.Text = "&Cancel"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected row into the editors by column position and switches the buttons to Edit
    ''' and Delete. lblChargeId must be set here because ItemExist matches on it when the edit is
    ''' saved.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        btnDelete.Text = "&Delete"
        btnAdd.Text = "&Edit"
        btnDelete.Enabled = True
        Dim lstItem As ListViewItem = lvResults.SelectedItems(0)
        cboChargeDescription.Text = lstItem.SubItems(0).Text
        txtAmount.Text = lstItem.SubItems(3).Text
        lblChargeId.Text = lstItem.SubItems(8).Text
        ' Column 7 holds the house id that was stored when the row was created.
        lblOceanhseId.Text = lstItem.SubItems(7).Text
        txtQty.Text = lstItem.SubItems(2).Text
        txtChargeRate.Text = lstItem.SubItems(1).Text

        lstItem = Nothing
    End Sub


    ''' <summary>
    ''' Saves the header first, then the lines. The header invoice amount and tax are multiplied by
    ''' CurrencyRate, so a total of 172.5 at rate 2 is stored as 345. Lines are written only if
    ''' editshipperinvoice returns True. Then the supplementary flag is applied and deleting the
    ''' estimate is offered. Any exception is shown and the form stays open.
    ''' </summary>
    Private Sub btnFinalOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFinalOK.Click
        If txtTotalInvoiceAmount.Text = "" Then
            MsgBox("Please enter invoice details", MsgBoxStyle.OkOnly, "Details Needed") : Exit Sub

        End If
        Dim shipinvdet As New shipperinvoicedetail(0, 0, 0, 0, Nothing, Nothing)
        Dim shipinv As New shipperinvoice(0, 0, Nothing, Nothing, Nothing, "", #12:00:00 AM#, "", "", 0, 0, "", 0, 0)
        Try
            With shipinv
                .invoicedate = dtpInvoiceDate.Value
                .invoicenumber = txtInvoiceNumber.Text
                .invoiceamount = CDec(txtTotalInvoiceAmount.Text) * CurrencyRate
                .notes = txtNotes.Text
                .shipperinvoiceid = invID
                .totaltax = CDec(txtInvoiceTax.Text) * CurrencyRate
                .user = auser

                If .editshipperinvoice(curID, CurrencyRate) = True Then
                    ' One detail object is reused for every row; its fields are overwritten before
                    ' each add call. Amount, tax and rate go from the list cells as they are
                    ' shown.
                    For x As Int16 = 0 To lvResults.Items.Count - 1

                        With shipinvdet
                            .invoice = shipinv
                            .chargeamount = lvResults.Items(x).SubItems(3).Text
                            .chargetax = lvResults.Items(x).SubItems(4).Text
                            .mycharge = New charge(lvResults.Items(x).SubItems(8).Text, lvResults.Items(x).SubItems(0).Text, lvResults.Items(x).SubItems(9).Text, 0, lvResults.Items(x).SubItems(1).Text, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                            ' A blank quantity cell is sent as 0.
                            .addshippershipperinvoicedetail(If(lvResults.Items(x).SubItems(2).Text = "", 0, lvResults.Items(x).SubItems(2).Text))
                        End With

                    Next
                Else
                    Exit Sub
                End If
            End With

            If chkbxSupplementary.Checked = True Then
                shipinv.addSupplementaryinvoice(True)
            End If
            ' lblEstimateNo is expected to be visible only when estimate lines were imported. A
            ' failed estimate delete is ignored and the form still closes.
            If lblEstimateNo.Visible = True Then
                Dim msg As MsgBoxResult = MsgBox("Do you want to delete the estimate?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Estimate")
                If msg = MsgBoxResult.Yes Then
                    Try
                        Dim es As New estimate(lblEstimateNo.Text, 0, Nothing, Nothing, Nothing, #12:00:00 AM#, "", 0, 0, 0, 0, Nothing, #12:00:00 AM#, "", #12:00:00 AM#, #12:00:00 AM#, False, "", "", False)
                        es.deleteestimate()

                    Catch ex As Exception
                    End Try
                End If

            End If
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save Invoice")
        End Try

    End Sub

    ''' <summary>
    ''' The Delete key runs the same path as btnDelete with its current caption. Arrow keys reload
    ''' the editors from the newly selected row.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then btnDelete_Click(sender, e)
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then lvResults_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Enter in the amount, rate or quantity box acts like clicking btnAdd with whatever caption it
    ''' currently shows.
    ''' </summary>
    Private Sub txtAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyUp, txtChargeRate.KeyUp, txtQty.KeyUp
        If e.KeyCode = Keys.Enter Then btnAdd_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Runs only when cboShipper shows a shipper. If an invoice already exists for this shipper and
    ''' ocean master, the new one is forced to be supplementary and the checkbox is locked. The
    ''' header is then saved, and a Nothing result stops here with no state changed. On success
    ''' invID is stored and exit is switched to cancelling the new invoice.
    ''' </summary>
    Private Sub addInvoice()
        Try
            If cboShipper.Text.Length > 0 Then


                Dim omas As New OceanMaster(OmID, Nothing, "", 0, "", "", Nothing, _
                                      Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, _
                                      Nothing, "Expected", Nothing, Nothing, "", Nothing, _
                                      Nothing, "", "", Nothing, "", Nothing, Nothing, _
                                      Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, _
                                      0, False, 0, 0, Nothing, False, Nothing, "", 7)
                Dim creasmaster As New OceanMaster(0, Nothing, "", 0, "", "", Nothing, _
                                      Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, _
                                      Nothing, "Expected", Nothing, Nothing, "", Nothing, _
                                      Nothing, "", "", Nothing, "", Nothing, Nothing, _
                                      Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, _
                                      0, False, 0, 0, Nothing, False, Nothing, "", 7)
                Dim shipinv As New shipperinvoice(0, 0, Nothing, Nothing, Nothing, "", #12:00:00 AM#, "", "", 0, 0, "", 0, 0)
                Dim shagn As New shippingagent(shipperID, "", "", "", "", "", "", "", "")
                shipinv.shipper = shagn
                shipinv.oceanmaster = omas
                shipinv.user = auser

                ' The check uses the shipperID and OmID left by the preceding lookups, so the
                ' lookups must run first.
                If shipinv.checkinvoice_exist.Count > 0 Then
                    MsgBox("There is an invoice for this customer,this is a supplementary invoice.", MsgBoxStyle.Information, "Invoice Exists")
                    chkbxSupplementary.Checked = True
                    chkbxSupplementary.Enabled = False
                Else
                    chkbxSupplementary.Checked = False
                    chkbxSupplementary.Enabled = True
                End If


                shipinv = shipinv.addshipperinvoice()
                If shipinv Is Nothing Then Exit Sub
                invID = shipinv.shipperinvoiceid
                txtInvoiceNumber.Text = shipinv.invoicenumber
                Me.Text = "Shippingagent Billing - "
                cboShipper.Enabled = False
                btnExit.Text = "&Cancel Invoice"
            End If



        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns a preset name into a from/to range and then reloads shippers for that range. Names
    ''' that match no branch keep the current dates. For "Last month" in January the range is
    ''' December of the previous year. In March it runs from March 1 back to the last day of
    ''' February, 28 or 29.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            Dim intmonth As Integer
            Dim intdate As Integer
            Dim intNumDays As Integer
            Dim sdate As Date
            Dim dateenddate As Date
            Dim basedate As Date
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date

            ElseIf cboDate.Text = "This month" Then
                intdate = 1
                intNumDays = Date.DaysInMonth(Now.Year, Now.Month)
                sdate = New Date(Now.Year, Now.Month, 1)
                dateenddate = New Date(Now.Year, Now.Month, intNumDays)
                dtpFrom.Value = sdate
                dtpTo.Value = dateenddate
            ElseIf cboDate.Text = "This month to date" Then
                intdate = 1
                intNumDays = Date.DaysInMonth(Now.Year, Now.Month)
                sdate = New Date(Now.Year, Now.Month, 1)
                dateenddate = Date.Today
                dtpFrom.Value = sdate
                dtpTo.Value = dateenddate
            ElseIf cboDate.Text = "Yesterday" Then
                Dim d1 As New System.TimeSpan(1)
                basedate = Now.Date
                sdate = basedate.Subtract(d1)

                dtpFrom.Value = sdate
                dtpTo.Value = sdate
            ElseIf cboDate.Text = "Last month" Then
                intdate = 1
                intmonth = Now.Month - 1
                Dim intYear As Integer
                If intmonth = 0 Then
                    intmonth = 12
                    intYear = Now.Year - 1
                Else
                    intYear = Now.Year
                End If
                sdate = New Date(intYear, intmonth, 1)
                intNumDays = Date.DaysInMonth(intYear, intmonth)
                dateenddate = New Date(intYear, intmonth, intNumDays)
                dtpFrom.Value = sdate
                dtpTo.Value = dateenddate
            End If
            selectShipperbyETAPeriod()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the charge maintenance dialog modally. The charge combo is not refreshed here; it
    ''' reloads on its next click when chkbxRates is unchecked.
    ''' </summary>
    Private Sub btnCharges_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCharges.Click
        Try
            Dim ct As New UIAddcharges
            ct.ShowDialog()


        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboChargeDescription_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.Click
        Try
            If chkbxRates.Checked = False Then
                loadcharges()
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as btnOK_Click, but by container: find the master, then the shipper, then
    ''' create the header.
    ''' </summary>
    Private Sub btnContainerNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContainerNo.Click
        Try
            If txtContainerNumber.Text = "" Then Exit Sub
            Call selectBillLadingContainer()
            Call selectShipperbyContNo()
            Call addInvoice()
            Me.txtContainerNumber.Text = ""

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Enter runs the container search through the button's click.
    ''' </summary>
    Private Sub txtContainerNumber_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContainerNumber.KeyUp
        If e.KeyCode = Keys.Enter Then btnContainerNo.PerformClick()
    End Sub

    ''' <summary>
    ''' Enter runs the bill of lading search through the button's click.
    ''' </summary>
    Private Sub txtMasterBillofLading_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMasterBillofLading.KeyUp
        If e.KeyCode = Keys.Enter Then btnOK.PerformClick()
    End Sub

    ''' <summary>
    ''' Imports the estimate lines once by hiding the link, and allows final save because the list
    ''' now has rows.
    ''' </summary>
    Private Sub lnkEstimates_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEstimates.LinkClicked
        Call loadestimatedetails()
        lnkEstimates.Visible = False
        pnlUsingEstimate.Visible = True
        Me.btnFinalOK.Enabled = True
    End Sub

    ''' <summary>
    ''' Also runs when chkbxRates changes. The selected currency sets curID, CurrencyRate and the
    ''' symbol label. With rates checked, the charge list is replaced by the charges rated in that
    ''' currency. With nothing selected, the cast returns Nothing, the property access throws, and
    ''' the values stay unchanged.
    ''' </summary>
    Private Sub cboCurrency_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectionChangeCommitted, chkbxRates.CheckedChanged
        Try
            curID = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
            CurrencyRate = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
            lblCurr1.Text = CType(cboCurrency.SelectedItem, freightcurrency).currencysymbol
            If chkbxRates.Checked Then
                Dim ch As New charge(0, "", "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                ch.RateCurrency = New freightcurrency(curID, "", 0, "", Nothing, Nothing, "", "")
                Dim chargecurr As ArrayList = ch.selectRateChargesbyCurrency()

                cboChargeDescription.Items.Clear()
                For Each i As charge In chargecurr
                    cboChargeDescription.Items.Add(i)
                Next
                cboChargeDescription.DisplayMember = "chargecombo"
                cboChargeDescription.ValueMember = "ChargeId"
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Recomputes amount as rate × quantity on every keystroke; non-numeric input throws inside
    ''' CDec and is ignored.
    ''' </summary>
    Private Sub txtQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged
        Try
            txtAmount.Text = CDec(txtChargeRate.Text) * CDec(txtQty.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enables btnOK only while the box has text.
    ''' </summary>
    Private Sub txtMasterBillofLading_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMasterBillofLading.TextChanged
        If txtMasterBillofLading.Text.Length > 0 Then
            btnOK.Enabled = True
        Else
            btnOK.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables btnContainerNo only while the box has text.
    ''' </summary>
    Private Sub txtContainerNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtContainerNumber.TextChanged
        If txtContainerNumber.Text.Length > 0 Then
            btnContainerNo.Enabled = True
        Else
            btnContainerNo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the NewEntry dialog modally; nothing on this form is refreshed afterwards.
    ''' </summary>
    Private Sub lnkNewBL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewBL.LinkClicked
        Dim ls As New NewEntry
        ls.ShowDialog()
    End Sub
End Class
