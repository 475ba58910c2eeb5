' Handles the petty cash request form's bill of lading lookups, container lists, vendor, recipient
' and destination combos, and the batch approve and authorize actions. A bill of lading box
' resolves a house through selectHouseByHseLading. A match fills the client label and sets
' form-level fields that later steps read: ohid feeds the ocean master lookup, shipline pre-fills
' the vendor combo, and omid drives fill_ListviewContainer. fill_ListviewContainer lists the
' containers for omid, then calls loadTransactionContainerList to tick the ones already tied to
' transid. Approve and authorize walk the checked rows of lvAccountsCur and refresh through
' fill_Listview. Many handlers drop exceptions in empty Catch blocks, while the house lookups
' report theirs through houseLookupFailed.
Imports LansaVex
Imports Stimulsoft.Controls
Imports BrightIdeasSoftware
Imports Stimulsoft.Report
Imports Stimulsoft.Base.Drawing
Imports System.Linq
Imports System.Collections.Concurrent

Partial Public Class UIPettyCashRequest
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when the house bill box loses focus. The first Try resolves the house and client. The
    ''' second Try runs whether or not the first one matched, so it uses whatever ohid holds at that
    ''' point: the new house id, a value left by an earlier lookup, or 0 after a failed one.
    ''' </summary>
    Private Sub txtBOL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHouseBL.LostFocus
        Try
            If txtHouseBL.Text.Length > 0 Then
                ' The object built here is used only to reach selectHouseByHseLading, and the next
                ' line replaces it with the returned house. An empty box never gets this far
                ' because of the length check above.
                Dim oh As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, False, "", Nothing, _
                                        Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, _
                                        Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                oh = oh.selectHouseByHseLading(txtHouseBL.Text)
                ' A house without an ocean master counts as not found. Focus is pulled back to the
                ' bill box and txtAmount is disabled until a later match here re-enables it.
                If oh.oceanmaster Is Nothing Then
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                    txtAmount.Enabled = False
                Else
                    ' The label has the form "name [number ]". For example, name "North" with
                    ' number "C12" shows as "North [C12 ]".
                    txtClientName.Text = oh.consignee.name + " [" + oh.consignee.clientnumber + " ]"
                    clientid = oh.consignee.clientid
                    ohid = oh.norrarixid
                    ' Unlike the Enter-key and TextChanged lookups, this handler also switches
                    ' txtAmount on and off.
                    txtAmount.Enabled = True
                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                End If
            End If

        Catch ex As Exception
            houseLookupFailed(ex, pnlClientname)
        End Try


        Try
            ' As with the house, the OceanMaster is built only so that selectmasteridbyHBL can be
            ' called with the house id in ohid.
            Dim Omaster As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, _
                                   "", Nothing, Nothing, Date.MinValue, _
                                   "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            Omaster = Omaster.selectmasteridbyHBL(ohid)
            ' A Nothing result jumps past End Try and leaves myomid unchanged. Any exception in
            ' this block is dropped and also leaves myomid as it was.
            If Omaster Is Nothing Then Exit Try
            myomid = Omaster.oceanmasterid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A bill of lading lookup that throws forgets the client and house, hides the client panel
    ''' and shows the error.
    ''' </summary>
    Private Sub houseLookupFailed(ByVal ex As Exception, ByVal pnlClient As System.Windows.Forms.Panel)
        clientid = 0
        ohid = 0
        pnlClient.Visible = False
        ' Only the exception's message is shown, and pnlHouseNotFound keeps its current
        ' visibility.
        MsgBox(ex.Message, MsgBoxStyle.Information, "Bill of Lading")
    End Sub

    ''' <summary>
    ''' Attaches the container number typed in txtContainerNumber to the current transid through
    ''' AddPettyCashContainerNumberRequest. A False result or any exception ends the method without
    ''' a message.
    ''' </summary>
    Private Sub saveContainerNumberRequest()
        Try
            Dim trans As New pettycashtransaction(0, Nothing, 0, Nothing, Nothing, "", "", Date.MinValue, Nothing, Nothing, Nothing, "", "", "", "Pending", _
                                           Nothing, "", Nothing, "", Nothing, "", 0, Nothing, Nothing, Nothing)
            Dim i As Integer = 0
            With trans
                .pettycashtransid = transid
                ' The number is upper-cased before saving, so typing "abcd123" stores "ABCD123".
                .Container = New shipmentcontainer(0, Nothing, txtContainerNumber.Text.ToUpper, "", 0, Nothing, "", "", 0, Nothing, Nothing, Nothing, False, 0, Nothing)
                If Not (trans.AddPettyCashContainerNumberRequest) Then Exit Sub
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnCashFloat_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        addBankDeposit.ShowDialog()
    End Sub
    ''' <summary>
    ''' Works like saveContainerNumberRequest, but the container number and transaction id come in
    ''' as parameters. The number is not upper-cased here, and the save goes through
    ''' AddPettyCashContainerNumber instead.
    ''' </summary>
    Private Sub saveContainerNumber(ByVal contNo As String, ByVal trnsID As Integer)
        Try
            Dim trans As New pettycashtransaction(0, Nothing, 0, Nothing, Nothing, "", "", Date.MinValue, Nothing, Nothing, Nothing, "", "", "", "Pending", _
                                           Nothing, "", Nothing, "", Nothing, "", 0, Nothing, Nothing, Nothing)
            Dim i As Integer = 0
            With trans
                .pettycashtransid = trnsID
                .Container = New shipmentcontainer(0, Nothing, contNo, "", 0, Nothing, "", "", 0, Nothing, Nothing, Nothing, False, 0, Nothing)
                If Not (trans.AddPettyCashContainerNumber) Then Exit Sub
            End With

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' ShowDialog blocks, so the expense combo is refilled for the current CurrencyId only after
    ''' the charges dialog closes.
    ''' </summary>
    Private Sub btnChargesDescription_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        UIAddcharges.ShowDialog()
        Dim cbx As New loadsticombos
        cbx.loadExpenseCharges(cboExpDescription, CurrencyId)
    End Sub

    Private Sub btnOfficeExpenses_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AddExpensesDescription.ShowDialog()
    End Sub

    Private Sub btnPayVoucher_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPayVoucher.Click

        ' The voucher form opens without blocking and receives transid and cust as they stand at
        ' the moment of the click.
        Dim form As New UIPayVoucher(transid, cust)
        form.Show()
    End Sub
    ''' <summary>
    ''' Reads the balance for CurrencyId, shows cashbalance in the label, and keeps the returned
    ''' cashtransid in PettyCashAccountItemID.
    ''' </summary>
    Private Sub PettyCashBalance()
        Dim CashTrans As New cashtransactions(0, 0, Date.MinValue)
        CashTrans = CashTrans.selectPettyCashbalance(CurrencyId)
        lblCurrentBalance.Text = CashTrans.cashbalance
        PettyCashAccountItemID = CashTrans.cashtransid
    End Sub

    ''' <summary>
    ''' The payment date is copied before the future-date check. Picking tomorrow therefore sets
    ''' dtpPaymentDate to tomorrow, moves dtpDate back to today, and skips fill_Listview.
    ''' </summary>
    Private Sub dtpDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDate.CloseUp
        dtpPaymentDate.Value = dtpDate.Value
        Try
            If dtpDate.Value.Date > Now.Date Then

                dtpDate.Value = Now.Date
                Exit Sub
            Else
                fill_Listview()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Enter runs the same house lookup as the other bill handlers. This one also sets shipline,
    ''' but it does not set omid, refresh the container list, or change txtAmount.
    ''' </summary>
    Private Sub txtHouseBL_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHouseBL.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                If txtHouseBL.Text.Length > 0 Then
                    Dim oh As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, False, "", Nothing, _
                                            Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, _
                                            Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    oh = oh.selectHouseByHseLading(txtHouseBL.Text)
                    If oh.oceanmaster Is Nothing Then
                        pnlHouseNotFound.Visible = True
                        txtHouseBL.Focus()
                        pnlClientname.Visible = False
                    Else
                        txtClientName.Text = oh.consignee.name + " [" + oh.consignee.clientnumber + " ]"
                        clientid = oh.consignee.clientid
                        ohid = oh.norrarixid
                        ' shipline is later copied into cboVendor when the shipping line or
                        ' airline handler finds rbShippingLine checked.
                        shipline = oh.oceanmaster.shippingline.name
                        pnlClientname.Visible = True
                        pnlHouseNotFound.Visible = False
                    End If
                End If
            End If
        Catch ex As Exception
            houseLookupFailed(ex, pnlClientname)
        End Try
    End Sub

    Private Sub PayVoucherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayVoucherToolStripMenuItem.Click
        btnPayVoucher.PerformClick()
    End Sub

    ''' <summary>
    ''' Pressing Enter in the amount box clicks btnAdd and then moves focus to that button.
    ''' </summary>
    Private Sub txtAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnAdd.PerformClick()
            btnAdd.Focus()
        End If
    End Sub


    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim frm As New NewEntry
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each click on the recipient combo reloads the employee list.
    ''' </summary>
    Private Sub cboRecipient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRecipient.Click
        Dim cb As New loadsticombos
        cb.loademployees(cboRecipient)
    End Sub

    Private Sub cboRecipient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRecipient.SelectedIndexChanged
        ' The driver name is copied from the selected employee only while the car numbers panel is
        ' showing.
        If pnlCarNumbers.Visible Then
            cboDriver.Text = (CType(cboRecipient.SelectedItem, employee)).Fullname
        End If
    End Sub



    ''' <summary>
    ''' Reads the first selected bill row: column 1 holds the old amount due and column 3 the bill
    ''' id. Clicking with nothing selected throws on Item(0), the empty Catch drops it, and
    ''' rbPayBill stays unchecked.
    ''' </summary>
    Private Sub lvBills_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvBills.Click
        Try
            Dim selectedItm As ListViewItem = lvBills.SelectedItems.Item(0)
            lblOldAmountDue.Text = selectedItm.SubItems(1).Text
            billid = selectedItm.SubItems(3).Text
            selectedItm = Nothing

            rbPayBill.Checked = True

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboTransClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTransClient.SelectedIndexChanged
        Try
            ' If the selected item cannot be cast to client, the exception is dropped and
            ' transCustID keeps its previous value.
            transCustID = (CType(cboTransClient.SelectedItem, client)).clientid

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when an option is checked and when it is unchecked. The If chain
    ''' therefore loads the list for whichever option is now checked, even when this handler runs
    ''' because rbShippingLine was just cleared. rbAirline_CheckedChanged holds the same chain.
    ''' </summary>
    Private Sub rbShippingLine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbShippingLine.CheckedChanged
        If rbShippingLine.Checked Then
            loadshippinglines()
            ' shipline comes from the last house lookup that set it, or stays as it was if no
            ' lookup did.
            cboVendor.Text = shipline
        ElseIf rbAgent.Checked Then
            loadagents()
        ElseIf rbAirline.Checked Then
            loadAirlines()
        End If

    End Sub
    Private Sub loadshippinglines()
        cb.myshippinglines(cboVendor, myuserid)
    End Sub
    Private Sub loadAirlines()
        cb.LoadAirlines(cboVendor, myuserid)
    End Sub

    ''' <summary>
    ''' Agents are loaded with a fresh loadsticombos and no user filter, unlike shipping lines and
    ''' airlines, which pass myuserid.
    ''' </summary>
    Private Sub loadagents()
        Dim cb As New loadsticombos
        cb.loadagents(cboVendor)
    End Sub
    ''' <summary>
    ''' Shipping line and airline entries are both read as shippingline with vendortype "s", and
    ''' agents as shippingagent with vendortype "a". A failed cast is dropped and leaves vendorid
    ''' and vendortype unchanged.
    ''' </summary>
    Private Sub cboVendor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboVendor.SelectedIndexChanged
        Try
            If rbShippingLine.Checked Or rbAirline.Checked Then
                vendorid = (CType(cboVendor.SelectedItem, shippingline)).shippinglineid
                vendortype = "s"c
            Else
                vendorid = (CType(cboVendor.SelectedItem, shippingagent)).shippingagentid
                vendortype = "a"c
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads agents only when this option becomes checked. The shipping line and airline handlers
    ''' also load agents when they find rbAgent checked.
    ''' </summary>
    Private Sub rbAgent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAgent.CheckedChanged
        Try
            If rbAgent.Checked Then
                loadagents()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboTransClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTransClient.TextChanged
        ' A cleared client resets transCustID to 0 and refills the client list with all
        ' clients.
        If cboTransClient.Text = "" Then
            Dim cb As New loadsticombos
            cb.loadAllclients(cboTransClient)
            ' Clearing the client also blanks the destination text.
            cboDestination.Text = ""
            transCustID = 0
        End If
    End Sub

    ''' <summary>
    ''' VoucherCheck runs every time the amount box gains focus, including focus returned by code.
    ''' </summary>
    Private Sub txtAmount_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.GotFocus
        VoucherCheck()
    End Sub

    Private Sub txtAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged
        Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After the shipment picker closes, NewBillofLading goes into txtHouseBL only while
    ''' pnlCustomerAccount is visible. Setting the text starts the TextChanged lookup, and an empty
    ''' string skips that lookup. NewBillofLading is then cleared so a later picker does not reuse
    ''' it.
    ''' </summary>
    Private Sub btnSelectBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UICurrentShipment.ShowDialog()
        If pnlCustomerAccount.Visible Then
            txtHouseBL.Text = NewBillofLading
        Else
            txtHouseBL.Text = ""
        End If
        NewBillofLading = ""
    End Sub


    ''' <summary>
    ''' The lookup runs on every text change, so a partly typed number shows the not-found panel
    ''' until it matches a house.
    ''' </summary>
    Private Sub txtHouseBL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHouseBL.TextChanged
        Try

            If txtHouseBL.Text.Length > 0 Then
                Dim oh As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, False, "", Nothing, _
                                        Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, _
                                         Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                oh = oh.selectHouseByHseLading(txtHouseBL.Text)

                If oh.oceanmaster Is Nothing Then
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                Else
                    ' If the stored bill of lading differs from the typed text, for example in
                    ' letter case, this assignment raises TextChanged again and repeats the lookup
                    ' with the stored value.
                    txtHouseBL.Text = oh.billoflading
                    txtClientName.Text = oh.consignee.name + " [" + oh.consignee.clientnumber + " ]"
                    ohid = oh.norrarixid
                    clientid = oh.consignee.clientid
                    shipline = oh.oceanmaster.shippingline.name
                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                    omid = oh.oceanmaster.oceanmasterid

                    ' The container list is rebuilt only when the house's ocean master id is
                    ' positive. Otherwise the earlier rows stay in place.
                    If omid > 0 Then
                        fill_ListviewContainer()
                    End If
                End If
            End If
        Catch ex As Exception
            houseLookupFailed(ex, pnlClientname)
        End Try

    End Sub

    Private Sub btnAgency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgency.Click
        AddAgent.ShowDialog()
    End Sub

    Private Sub btnRecipient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UIEmployee.ShowDialog()
        Dim cb As New loadsticombos
        cb.loademployees(cboRecipient)
    End Sub

    ''' <summary>
    ''' Same flow as btnSelectBL_Click, but the result goes into txtBLNo and is gated by
    ''' pnlCarNumbers.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCarBL.Click
        UICurrentShipment.ShowDialog()
        If pnlCarNumbers.Visible Then
            txtBLNo.Text = NewBillofLading
        Else
            txtBLNo.Text = ""
        End If
        NewBillofLading = ""
    End Sub

    ''' <summary>
    ''' This lookup has no length check, so clearing the box still calls selectHouseByHseLading. A
    ''' house without an ocean master exits quietly, and any exception is dropped. The client text
    ''' is written into cboTransClient as "name [ number ]", with a space after the bracket.
    ''' </summary>
    Private Sub txtBLNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBLNo.TextChanged
        Try
            Dim oh As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, _
                             False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", _
                             "", "", False, _
                             Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            oh = oh.selectHouseByHseLading(txtBLNo.Text)
            If oh.oceanmaster Is Nothing Then
                Exit Sub
            Else
                txtBLNo.Text = oh.billoflading
                cboTransClient.Text = oh.consignee.name + " [ " + oh.consignee.clientnumber + " ]"
                omid = oh.oceanmaster.oceanmasterid
            End If
            If omid > 0 Then
                fill_ListviewContainer()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds lvContainers for omid. Items.Clear runs before the Try, so a failed fetch leaves
    ''' the list empty and lblContainers unchanged.
    ''' </summary>
    Private Sub fill_ListviewContainer()
        DeleteContainerFlag = False
        Dim i As Integer = 0
        Dim getContainer As ArrayList
        Dim container As New shipmentcontainer(0, Nothing, "", "", 0, Nothing, "", "", 0, Nothing, Nothing, Nothing, False, 0, Nothing)
        lvContainers.Items.Clear()
        Try
            getContainer = container.selectshipmentcontainer(omid)
            For Each cont As shipmentcontainer In getContainer
                Dim lvi As New ListViewItem(cont.containerNumber)
                ' Column 1 holds shipmentcontainerid, which loadTransactionContainerList matches
                ' on. Column 2 starts at 0 and is overwritten with TransContainerID for containers
                ' already on the request.
                With lvi.SubItems
                    .Add(cont.shipmentcontainerid)
                    .Add(0)
                End With
                lvi.Tag = cont
                ' Me.Tag ends up holding the last container listed.
                Me.Tag = cont
                lvContainers.Items.Add(lvi)
                i += 1
                ' UseItemStyleForSubItems makes the red colour apply to every column of rows whose
                ' container already has a TransContainerID.
                If cont.TransContainerID > 0 Then
                    lvi.UseItemStyleForSubItems = True
                    lvi.ForeColor = Color.Red
                End If
            Next
            ' The label shows the number of rows added; three containers show "3".
            lblContainers.Text = i
            loadTransactionContainerList()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' For every list row, scans every container on the request for transid and compares its id
    ''' with the row's column 1 text. Ten rows and two request containers make twenty comparisons.
    ''' Matching rows are checked and get TransContainerID in column 2. DeleteContainerFlag is False
    ''' while rows are being checked and is set back to True when the scan ends normally.
    ''' </summary>
    Private Sub loadTransactionContainerList()
        DeleteContainerFlag = True
        Dim i As Integer = 0
        Try
            Dim cnt As Integer = 0
            Dim container As New shipmentcontainer(0, Nothing, "", "", 0, Nothing, "", "", 0, Nothing, Nothing, Nothing, False, 0, Nothing)
            Dim getContainer As ArrayList = container.selectPettyCashRequestContainer(transid)
            If getContainer.Count > 0 Then
                DeleteContainerFlag = False
                For cnt = 0 To lvContainers.Items.Count - 1
                    For Each cont As shipmentcontainer In getContainer
                        ' The text box is overwritten on each inner pass, so it ends with the last
                        ' request container's number.
                        txtContainerNumber.Text = cont.containerNumber
                        If cont.shipmentcontainerid = (lvContainers.Items(cnt).SubItems(1).Text) Then
                            lvContainers.Items(cnt).Checked = True
                            lvContainers.Items(cnt).SubItems(2).Text = cont.TransContainerID
                            i += 1
                        End If
                    Next
                Next
            End If
            DeleteContainerFlag = True
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnDestination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDestination.Click
        UIDestination.ShowDialog()
    End Sub

    Private Sub cboDestination_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDestination.Click
        cb.loadDestinationSale(cboDestination)
    End Sub

    Private Sub cboDestination_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDestination.SelectedIndexChanged
        Try
            ' A failed cast is dropped and leaves destID unchanged.
            destID = (CType(cboDestination.SelectedItem, destination)).destinationID


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Repeats the rbShippingLine chain inside a Try, so switching between shipping line and
    ''' airline can load a list from both handlers.
    ''' </summary>
    Private Sub rbAirline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAirline.CheckedChanged
        Try
            If rbShippingLine.Checked Then
                loadshippinglines()
                cboVendor.Text = shipline
            ElseIf rbAgent.Checked Then
                loadagents()
            ElseIf rbAirline.Checked Then
                loadAirlines()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkBalance_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub lnkBalance_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkBalance.LinkClicked
        addBankDeposit.ShowDialog()
    End Sub


    ''' <summary>
    ''' The button caption picks the action. With "APPROVE", each checked row approves itself, and
    ''' when AccountingAuthorizer is True, f also authorizes the same id; that result is ignored.
    ''' Any other caption un-approves through f. The first False result exits the Sub, which skips
    ''' the refresh and the chkbxAll reset. For example, with three rows checked and the second
    ''' failing, the first stays approved and the third is untouched.
    ''' </summary>
    Private Sub btnApprove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApprove.Click

        Dim f As New pettycashtransaction(0, Nothing, 0, Nothing, Nothing, "", "", Date.MinValue, Nothing, Nothing, Nothing, "", "", "", "Pending", _
                                          Nothing, "", Nothing, "", Nothing, "", 0, Nothing, Nothing, Nothing)

        Try
            If MsgBox("Please confirm Approval", vbInformation + vbOKCancel, "Petty Cash Approval") = vbOK Then


                Dim count As Integer = 0

                For Each trans As pettycashtransaction In lvAccountsCur.CheckedObjects

                    With trans
                        ' f carries only the id copied from each row, and the calls made through f
                        ' act on that id.
                        f.pettycashtransid = .pettycashtransid
                        If btnApprove.Text = "APPROVE" Then
                            If .ApprovePettyCash Then
                                If AccountingAuthorizer = True Then
                                    f.AuthorizePettyCash()
                                End If
                            Else
                                Exit Sub
                            End If
                        Else
                            If f.UnApprovePettyCash Then
                            Else
                                Exit Sub
                            End If
                        End If
                    End With

                    count += 1

                Next

                fill_Listview()
                chkbxAll.Checked = False
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' With the caption "AUTHORIZE", each checked row's id is authorized through f; any other
    ''' caption un-authorizes it. As in btnApprove_Click, the first False result exits before
    ''' fill_Listview runs, so rows already handled keep their new state.
    ''' </summary>
    Private Sub btnAuthorize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAuthorize.Click

        Dim f As New pettycashtransaction(0, Nothing, 0, Nothing, Nothing, "", "", Date.MinValue, Nothing, Nothing, Nothing, "", "", "", "Pending", _
                                          Nothing, "", Nothing, "", Nothing, "", 0, Nothing, Nothing, Nothing)

        Try
            If MsgBox("Please confirm", vbInformation + vbOKCancel, "Petty Cash Authorization") = vbOK Then


                Dim count As Integer = 0

                For Each trans As pettycashtransaction In lvAccountsCur.CheckedObjects

                    With trans
                        f.pettycashtransid = .pettycashtransid
                        If btnAuthorize.Text = "AUTHORIZE" Then


                            If f.AuthorizePettyCash Then

                            Else
                                Exit Sub
                            End If
                        Else
                            If f.UnAuthorizePettyCash Then
                            Else
                                Exit Sub
                            End If
                        End If
                    End With

                    count += 1

                Next
                fill_Listview()
                chkbxAll.Checked = False
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class 'UIPettyCashRequest
