' Event handlers for the expense cheque payment form that turn what the user types or picks into
' form-level ids such as omid, myomid, ohid, clientid, bankid, destID, yardID, driverID and
' vendorid, which the rest of the form reads. Typing a bill of lading number looks up a norrarix
' record and fills the client labels and ids. On the transport tab, txtBLNo_TextChanged sets omid
' before it calls fill_ListviewContainer, which needs omid to load lvContainers. Modal dialogs
' such as AddAgent and UIDestination are followed by a reload of the matching combo. Many handlers
' have an empty Catch, so a failed lookup or cast can leave earlier values in place, or only some
' of them updated.
Imports LansaVex

Partial Public Class UIExpenseChequePayments
    Inherits System.Windows.Forms.Form

    Private Sub txtAmount_TextChanged(sender As Object, e As EventArgs) Handles txtAmount.TextChanged
        Try
            ' Any edit to the amount, even clearing it, shows pnlTransferFrom; this handler only
            ' ever shows it.
            pnlTransferFrom.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click, btnSelectBLYard.Click
        ' Shared by btnSelectBL and btnSelectBLYard; the dialog is shown modally and nothing is
        ' read from it afterwards in this handler.
        UICurrentShipment.ShowDialog()
    End Sub
    Private Sub txtHouseBL_TextChanged(sender As Object, e As EventArgs) Handles txtHouseBL.TextChanged
        Try
            ' The lookup starts only after more than three characters, so "ABC" does nothing while
            ' "ABCD" queries, and each further keystroke queries again.
            If txtHouseBL.Text.Length > 3 Then
                Dim hse As New norrarix
                hse = hse.selectHouseByHseLading(txtHouseBL.Text)

                ' A record with no oceanmaster counts as not found: the warning panel shows and
                ' the client panel hides, but ohid, clientid, omid and myomid keep their earlier
                ' values.
                If hse.oceanmaster Is Nothing Then
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                Else
                    ' Shows the client as, for example, "Name [123 ]", with a space before the
                    ' closing bracket.
                    txtClientName.Text = hse.consignee.name & " [" & hse.consignee.clientnumber & " ]"

                    shipline = hse.oceanmaster.shippingline.name

                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                    myomid = hse.oceanmaster.oceanmasterid
                    omid = hse.oceanmaster.oceanmasterid

                    ' General expense is read only at lookup time and zeroes all four ids so the
                    ' payment is tied to no house, client or master; toggling the checkbox later
                    ' does not redo this.
                    If chkbxGeneralExpense.Checked Then
                        ohid = 0
                        clientid = 0
                        myomid = 0
                        omid = 0

                    Else
                        ohid = hse.norrarixid
                        clientid = hse.consignee.clientid
                        myomid = hse.oceanmaster.oceanmasterid
                        omid = hse.oceanmaster.oceanmasterid
                    End If



                End If

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtCallNumberVessel_TextChanged(sender As Object, e As EventArgs) Handles txtCallNumberVessel.TextChanged
        Try
            ' Any non-empty call number queries, so each keystroke runs a new port call lookup.
            If txtCallNumberVessel.Text.Length > 0 Then
                Dim Pcall As New portcall
                Pcall = Pcall.selectPortCallByDetailObj(txtCallNumberVessel.Text)

                ' The not-found path puts focus on txtHouseBL, not on this box; if Norrarix itself
                ' is Nothing the exception is swallowed and nothing changes.
                If Pcall.Norrarix.oceanmaster Is Nothing Then
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                Else
                    txtClientName.Text = Pcall.Norrarix.consignee.clientcombo & " - " & Pcall.Norrarix.oceanmaster.mastervessel.name
                    ' Unlike the house lookup, general expense here zeroes only ohid and clientid;
                    ' myomid and portCallID are still set below and omid is left untouched.
                    If chkbxGeneralExpense.Checked Then
                        ohid = 0
                        clientid = 0
                    Else
                        ohid = Pcall.Norrarix.norrarixid
                        clientid = Pcall.Norrarix.consignee.clientid
                    End If

                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                    myomid = Pcall.Norrarix.oceanmaster.oceanmasterid
                    portCallID = Pcall.PortCallID
                End If

            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub btnAgency_Click(sender As Object, e As EventArgs) Handles btnAgency.Click
        AddAgent.ShowDialog()


        ' After AddAgent closes, the vendor combo is reloaded for whichever vendor type is
        ' checked; for shipping lines the text is restored from shipline, set by the last house
        ' lookup. With none checked, nothing is reloaded.
        If rbShippingLine.Checked Then
            loadshippinglines()
            cboVendor.Text = shipline
        ElseIf rbAgent.Checked Then
            loadagents()
        ElseIf rbAirline.Checked Then
            loadAirlines()
        End If
    End Sub
    Private Sub loadYards()
        Dim lys As New loadsticombos
        lys.loadYards(cboYard)
    End Sub
    Private Sub cboCashBank_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCashBank.SelectionChangeCommitted
        Try
            ' Sets only the two bank ids; the SelectedIndexChanged handler further down also sets
            ' the currency fields from the bank.
            bankid = DirectCast(cboCashBank.SelectedItem, Bank).bankid
            checkBankID = DirectCast(cboCashBank.SelectedItem, Bank).bankid
        Catch ex As Exception
        End Try
    End Sub
    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles btnSelectBLTransport.Click
        UICurrentShipment.ShowDialog()
    End Sub

    Private Sub txtBLNo_TextChanged(sender As Object, e As EventArgs) Handles txtBLNo.TextChanged
        Try

            ' For a non-empty number the flag, omid and the list are reset before the lookup, so a
            ' failed lookup leaves omid at 0 and the list empty.
            If txtBLNo.TextLength > 0 Then
                DeleteContainerFlag = False
                omid = 0
                lvContainers.Items.Clear()
                Dim hse As New norrarix
                hse = hse.selectHouseByHseLading(txtBLNo.Text)
                ' Throws when the house has no oceanmaster; the Catch then skips the client name,
                ' the billable tick and the list fill.
                omid = hse.oceanmaster.oceanmasterid
                If hse.consignee.name.Length > 0 Then
                    cboTransClient.Text = hse.consignee.name & " [ " & hse.consignee.clientnumber & " ]"
                End If
                ' Ticking billable runs chkbxBillable_CheckedChanged, which may show or hide
                ' pnlCustomerAccount.
                chkbxBillable.Checked = True
            Else
                cb.loadclients(cboTransClient)
            End If

            ' When the box is cleared omid is not reset, so an earlier positive omid makes the
            ' list load again for the previous bill.
            If omid > 0 Then
                fill_ListviewContainer()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub fill_ListviewContainer()
        ' Kept False while the list is rebuilt so lvContainers_ItemChecked does nothing; nothing
        ' in this file sets it back to True.
        DeleteContainerFlag = False
        Dim msc_Containers As ArrayList
        Dim msc As New shipmentcontainer
        Dim nosc As Integer = 0
        lvContainers.Items.Clear()
        Try
            msc_Containers = msc.selectshipmentcontainer(omid)
            For Each container As shipmentcontainer In msc_Containers
                Dim nItem As New ListViewItem(container.containerNumber)
                With nItem.SubItems
                    ' Sub item 1 holds the shipmentcontainerid and sub item 2 the literal 0;
                    ' lvContainers_ItemChecked reads sub item 2 as the id to delete.
                    .Add(container.shipmentcontainerid)
                    .Add(0)
                End With
                nItem.Tag = container
                ' The form's Tag ends up holding the last container in the list.
                Me.Tag = container
                lvContainers.Items.Add(nItem)
                nosc += 1
                ' Containers with a TransContainerID above 0 are drawn in red across the whole
                ' row.
                If container.TransContainerID > 0 Then
                    nItem.UseItemStyleForSubItems = True
                    nItem.ForeColor = Color.Red
                End If
            Next
            ' With three containers the label reads "3"; the transaction container list loads only
            ' after all rows are added.
            lblContainers.Text = nosc
            loadTransactionContainerList()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnDestination_Click(sender As Object, e As EventArgs) Handles btnDestination.Click
        UIDestination.ShowDialog()
        Dim lc As New loadsticombos
        ' Both origin and destination combos are reloaded so a destination added in the dialog
        ' appears in each.
        lc.loadDestinationSale(cboOrigin)
        lc.loadDestinationSale(cboDestination)
    End Sub

    Private Sub cboDestination_Click(sender As Object, e As EventArgs) Handles cboDestination.Click
        cb.loadDestinationSale(cboDestination)
    End Sub
    Private Sub cboDestination_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDestination.SelectedIndexChanged
        Try
            ' destID is shared with cboYardDestination, so whichever combo changed last decides
            ' it.
            destID = DirectCast(cboDestination.SelectedItem, destination).destinationID
        Catch ex As Exception
        End Try
    End Sub

    Private Sub rbAirline_CheckedChanged(sender As Object, e As EventArgs) Handles rbAirline.CheckedChanged
        Try
            ' Wired only to rbAirline but runs on both check and uncheck, reloading the vendor
            ' combo for the radio now checked.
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

    Private Sub loadMasterContainers()
        Dim lmc As New loadsticombos
        ' Reads myomid, so it must run after a bill lookup has set it.
        lmc.loadMasterContainers(cboContainer, myomid)
    End Sub
    Private Sub txtBLYard_TextChanged(sender As Object, e As EventArgs) Handles txtBLYard.TextChanged
        Try

            If txtBLYard.Text.Length > 0 Then
                Dim hse As New norrarix
                hse = hse.selectHouseByHseLading(txtBLYard.Text)

                ' On not found the ids are kept, and the call to loadMasterContainers below still
                ' runs with the earlier myomid.
                If hse.oceanmaster Is Nothing Then
                    txtBLYard.Focus()
                    pnlYardClient.Visible = False
                Else
                    lblYardClient.Text = hse.consignee.name & " [" & hse.consignee.clientnumber & " ]"
                    clientid = hse.consignee.clientid
                    ohid = hse.norrarixid
                    pnlYardClient.Visible = True
                    myomid = hse.oceanmaster.oceanmasterid
                End If
                loadMasterContainers()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboYard_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboYard.SelectedIndexChanged
        ' Guards the cast when the combo has no selection.
        If cboYard.SelectedItem IsNot Nothing Then
            yardID = DirectCast(cboYard.SelectedItem, yard).yardid
        End If
    End Sub

    Private Sub cboYardDestination_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboYardDestination.SelectedIndexChanged
        Try
            destID = DirectCast(cboYardDestination.SelectedItem, destination).destinationID
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboYardDestination_Click(sender As Object, e As EventArgs) Handles cboYardDestination.Click
        Dim lc As New loadsticombos
        lc.loadDestinationSale(cboYardDestination)
    End Sub

    Private Sub lvContainers_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvContainers.ItemChecked
        ' Acts only when DeleteContainerFlag is True; ticking a row does nothing and only
        ' unticking can delete.
        If DeleteContainerFlag Then

            Try
                Dim newContainer As New shipmentcontainer
                Dim newContainerExpense As New companyexpenses
                ''local variables 

                '''''''''''local routine

                If e.Item.Checked Then
                    Return
                Else
                    Try

                        ' If sub item 2 is not an integer the handler returns before deleting. For
                        ' rows added by fill_ListviewContainer that text is "0".
                        Dim getContainerID As Int32 = e.Item.SubItems.Item(2).Text
                    Catch ex As Exception
                        Return
                    End Try

                    If DeleteContainerFlag Then
                        Dim contaierTobeDeleted As Int32 = e.Item.SubItems.Item(2).Text
                        newContainer.DeleteTransactionContainer(contaierTobeDeleted)
                    End If

                    ' After a delete the label shows how many rows are still ticked.
                    lblSelected.Text = lvContainers.CheckedItems.Count


                End If
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub lnkAddBLContainer_LinkClicked(sender As Object, e As EventArgs) Handles lnkAddBLContainer.LinkClicked
        ' Only a bill that resolved to a positive omid can open UIContainers; the list is reloaded
        ' after the dialog closes.
        If omid > 0 Then
            Dim uicontainer As New UIContainers(omid, txtBLNo.Text)
            uicontainer.ShowDialog()
            fill_ListviewContainer()
        End If

    End Sub

    Private Sub cboCashBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashBank.SelectedIndexChanged
        Try
            If cboCashBank.SelectedItem IsNot Nothing Then
                ' Besides the two bank ids, this takes the bank's currency id into bankCurID and
                ' shows its symbol and exchange rate; bankCurID is kept apart from CurrencyId,
                ' which comes from cboCurrency.
                bankid = DirectCast(cboCashBank.SelectedItem, Bank).bankid
                checkBankID = DirectCast(cboCashBank.SelectedItem, Bank).bankid
                bankCurID = DirectCast(cboCashBank.SelectedItem, Bank).Currency.freightcurrencyid
                cboCurrency.Text = DirectCast(cboCashBank.SelectedItem, Bank).Currency.currencysymbol
                lblExchangeRate.Text = DirectCast(cboCashBank.SelectedItem, Bank).Currency.exchangerate
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnGeneralVendor_Click(sender As Object, e As EventArgs) Handles btnGeneralVendor.Click
        AddAgent.ShowDialog()
        loadGeneralagents()
    End Sub


    Private Sub CboGeneralVendor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboGeneralVendor.SelectedIndexChanged
        Try
            ' Vendor type "a" marks a shipping agent; SelectionChangeCommitted near the end of the
            ' file repeats the same assignment.
            vendorid = DirectCast(CboGeneralVendor.SelectedItem, shippingagent).shippingagentid
            vendortype = "a"
        Catch ex As Exception
        End Try
    End Sub


    Private Sub btnOperationalExpenseBL_Click(sender As Object, e As EventArgs) Handles btnOperationalExpenseBL.Click
        UICurrentShipment.ShowDialog()
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            ' CurrencyId is set before the charge list loads because the expense descriptions are
            ' filtered by that id.
            CurrencyId = DirectCast(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
            txtBillCurRate.Text = DirectCast(cboCurrency.SelectedItem, freightcurrency).exchangerate
            loadTransferFrom()
            cb.loadExpenseCharges(cboExpDescription, CurrencyId)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel1.LinkClicked
        UIManageCurrency.ShowDialog()
    End Sub

    Private Sub cboDriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDriver.SelectedIndexChanged
        Try
            ' With an outside truck driverID becomes 0, but cboDriver_SelectedValueChanged sets it
            ' again from any selected employee without checking the checkbox.
            If chkbxCompanytruck.Checked Then
                driverID = DirectCast(cboDriver.SelectedItem, employee).employeeid
            Else
                driverID = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboDriver_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboDriver.SelectedValueChanged
        Try
            If cboDriver.SelectedItem IsNot Nothing Then
                driverID = DirectCast(cboDriver.SelectedItem, employee).employeeid
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub loadOtherRecipients()
        Dim lrc As New loadsticombos
        lrc.loadagents(cboRecipient)
    End Sub
    Private Sub rbStaff_CheckedChanged(sender As Object, e As EventArgs) Handles rbStaff.CheckedChanged
        ' Staff fills the recipient combo with employees and Other Recipient with agents; only the
        ' rbOtherRecipient handler shows or hides btnRecipient.
        If rbStaff.Checked Then
            cb.LoadAllEmployees(cboRecipient)

        ElseIf rbOtherRecipient.Checked Then
            loadOtherRecipients()
        End If
    End Sub

    Private Sub rbOtherRecipient_CheckedChanged(sender As Object, e As EventArgs) Handles rbOtherRecipient.CheckedChanged
        If rbStaff.Checked Then

            btnRecipient.Visible = False
            cb.LoadAllEmployees(cboRecipient)
        ElseIf rbOtherRecipient.Checked Then
            btnRecipient.Visible = True
            loadOtherRecipients()

        End If
    End Sub

    Private Sub StiComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            CurrencyId = DirectCast(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
        Catch ex As Exception
        End Try
    End Sub

    Private Sub chkbxBillable_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxBillable.CheckedChanged

        Try
            ' With no description nothing changes. pnlCustomerAccount shows only when billable is
            ' ticked and the charge's account name lacks "transport" in any case; otherwise it
            ' hides and txtHouseBL is cleared, whose handler then skips the lookup because the
            ' text is empty.
            If cboExpDescription.Text.Length > 0 Then
                If chkbxBillable.Checked AndAlso DirectCast(cboExpDescription.SelectedItem, charge).Account.accountName.ToLower.Contains("transport") = False Then
                    pnlCustomerAccount.Visible = True
                Else
                    pnlCustomerAccount.Visible = False
                    txtHouseBL.Text = ""
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub chkbxCompanytruck_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCompanytruck.CheckedChanged

        ' Company trucks load employee items and outside trucks load outsidetruck items;
        ' CboCarNumber_SelectedIndexChanged casts to match.
        If chkbxCompanytruck.Checked Then

            cb.loadCarNumbers(CboCarNumber)
        Else
            cb.loadOutSideCarNumbers(CboCarNumber)
        End If
    End Sub


    Private Sub CboCarNumber_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboCarNumber.SelectedIndexChanged
        Try
            ' The cast must match the list loaded for the checkbox state: outsidetruck gives
            ' DriverName and employee gives Fullname.
            If chkbxCompanytruck.Checked = False Then
                cboDriver.Text = DirectCast(CboCarNumber.SelectedItem, outsidetruck).DriverName
            Else
                cboDriver.Text = DirectCast(CboCarNumber.SelectedItem, employee).Fullname
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnRecipient_Click(sender As Object, e As EventArgs) Handles btnRecipient.Click
        AddAgent.ShowDialog()
        loadOtherRecipients()
    End Sub
    Private Sub pnlCustomerAccount_Paint(sender As Object, e As PaintEventArgs) Handles pnlCustomerAccount.Paint

    End Sub

    Private Sub cboOrigin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOrigin.SelectedIndexChanged
        Try
            ' origID is set only from cboOrigin, independent of destID.
            origID = DirectCast(cboOrigin.SelectedItem, destination).destinationID
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpDate.ValueChanged

    End Sub

    Private Sub CboGeneralVendor_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CboGeneralVendor.SelectionChangeCommitted
        Try
            ' Same as the SelectedIndexChanged handler, so a committed choice sets vendorid and
            ' vendortype even when the index event did not.
            vendorid = DirectCast(CboGeneralVendor.SelectedItem, shippingagent).shippingagentid
            vendortype = "a"
        Catch ex As Exception
        End Try
    End Sub

End Class
