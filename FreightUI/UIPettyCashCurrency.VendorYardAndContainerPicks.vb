' Turns the form's vendor, bill-of-lading, yard, destination and container picks into form-level
' fields that other code on this form reads, such as vendorid, vendortype, ohid, clientid, myomid,
' omid, destID, origID and yardID. Each bill-of-lading text box looks up a house record by the
' typed text. A found record fills the client labels and master ids, which then drive container
' loading: fill_ListviewContainer uses omid and loadMasterContainers uses myomid. The container
' list view stores each container's id in its subitems, and its check handler writes to the
' transaction only while DeleteContainerFlag is True. Most handlers swallow exceptions, so a
' failed cast or lookup ends the handler quietly and keeps whatever fields it had already set.
Imports LansaVex

Partial Public Class UIPettyCashCurrency
    Inherits System.Windows.Forms.Form

    Private Sub cboVendor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVendor.SelectedIndexChanged
        Try
            ' The cast must match the list that is loaded: shipping lines when rbShippingLine is
            ' checked, otherwise agents. If the cast fails, the exception is swallowed and
            ' vendorid and vendortype keep their previous values.
            If rbShippingLine.Checked() = True Then
                vendorid = CType(cboVendor.SelectedItem, shippingline).shippinglineid
                vendortype = "s"
            Else
                vendorid = CType(cboVendor.SelectedItem, shippingagent).shippingagentid
                vendortype = "a"
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub rbAgent_CheckedChanged(sender As Object, e As EventArgs) Handles rbAgent.CheckedChanged
        Try
            ' CheckedChanged also fires when the radio button is unchecked, so agents are loaded
            ' only when it becomes checked.
            If rbAgent.Checked = True Then
                loadagents()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboTransClient_TextChanged(sender As Object, e As EventArgs) Handles cboTransClient.TextChanged
        ' Only an emptied box resets anything. Clearing the client reloads the full client list
        ' and also clears the destination and transCustID, so no stale customer stays linked.
        If cboTransClient.Text = "" Then
            Dim cl As New loadsticombos
            cl.loadAllclients(cboTransClient)

            cboDestination.Text = ""
            transCustID = 0
        End If
    End Sub

    Private Sub txtAmount_Enter(sender As Object, e As EventArgs) Handles txtAmount.GotFocus
        ' Wired to GotFocus, so VoucherCheck runs every time the amount box gains focus, not just
        ' the first time.
        VoucherCheck()
    End Sub

    Private Sub lnkBalance_LinkClicked(sender As Object, e As EventArgs) Handles lnkBalance.LinkClicked
        Try
            ' The balance link reuses the cash-float button's handler through PerformClick, so
            ' both run the same code.
            btnCashFloat.PerformClick()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtAmount_TextChanged(sender As Object, e As EventArgs) Handles txtAmount.TextChanged
        Try
            ' Any text change shows the transfer panel, including clearing the amount.
            pnlTransferFrom.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click, btnSelectBLYard.Click
        UICurrentShipment.ShowDialog()
    End Sub

    Private Sub txtHouseBL_TextChanged(sender As Object, e As EventArgs) Handles txtHouseBL.TextChanged
        Try

            ' An empty box skips the lookup, so ohid, clientid and myomid keep their earlier
            ' values.
            If txtHouseBL.Text.Length > 0 Then
                ' The lookup returns an norrarix with oceanmaster set to Nothing when nothing
                ' matches. That is the not-found test below.
                Dim bl As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                bl = bl.selectHouseByHseLading(txtHouseBL.Text)

                If bl.oceanmaster Is Nothing Then
                    ohid = 0
                    myomid = 0
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                Else
                    txtClientName.Text = bl.consignee.name + " [" + bl.consignee.clientnumber + " ]"
                    ' For a general expense the client name is still shown, but ohid and clientid
                    ' are zeroed so the expense is not tied to the house or the client. myomid and
                    ' shipline are still taken from the record.
                    If chkbxGeneralExpense.Checked = True Then
                        ohid = 0
                        clientid = 0
                    Else
                        ohid = bl.norrarixid
                        clientid = bl.consignee.clientid
                    End If

                    ' shipline is read later by rbAirline_CheckedChanged to preset the vendor text
                    ' when shipping lines are reloaded.
                    shipline = bl.oceanmaster.shippingline.name
                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                    myomid = bl.oceanmaster.oceanmasterid

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAgency_Click(sender As Object, e As EventArgs) Handles btnAgency.Click
        AddAgent.ShowDialog()
    End Sub

    Private Sub btnRecipient_Click(sender As Object, e As EventArgs) Handles btnRecipient.Click
        UIEmployee.ShowDialog()
        ' The employee list is reloaded after the dialog closes, so a recipient added there can be
        ' picked at once.
        Dim cb As New loadsticombos
        cb.loademployees(cboRecipient)
    End Sub


    Private Sub ResetPettyCash()
        Dim pc As New daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
        ' The label text is assigned straight to the amount through implicit conversion. A
        ' non-numeric label would throw here, and this method has no handler.
        pc.pettycashamount = lblCurrentBalance.Text
        pc.pettycashday = todayDate
        ' The last day is reselected only when the reset reports success, so the display refreshes
        ' from stored data.
        If pc.resetPettyCash = True Then

            selectLastDay()
        End If


    End Sub


    Private Sub loadYards()
        Dim cb As New loadsticombos
        cb.loadYards(cboYard)
    End Sub

    Private Sub cboCashBank_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCashBank.SelectionChangeCommitted
        Try
            ' SelectionChangeCommitted fires only for user picks, not for programmatic changes, so
            ' reloading the combo does not raise petty cash.
            increasePettyCash()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles btnSelectBLTransport.Click
        UICurrentShipment.ShowDialog()
    End Sub

    Private Sub txtBLNo_TextChanged(sender As Object, e As EventArgs) Handles txtBLNo.TextChanged
        Try
            ' The flag is cleared and the list emptied before the lookup, so ItemChecked returns
            ' early and a failed lookup leaves no containers from the previous BL.
            DeleteContainerFlag = False
            omid = 0
            lvContainers.Items.Clear()
            Dim bl As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            bl = bl.selectHouseByHseLading(txtBLNo.Text)
            ' When no master matches, this line throws. The handler then exits with omid at 0 and
            ' the container list empty.
            omid = bl.oceanmaster.oceanmasterid

            If bl.consignee.name.Length > 0 Then
                ' A non-empty client text does not trigger the reset in
                ' cboTransClient_TextChanged, which acts only on empty text.
                cboTransClient.Text = bl.consignee.name + " [ " + bl.consignee.clientnumber + " ]"
            End If

            ' Containers load only for a positive master id.
            If omid > 0 Then
                fill_ListviewContainer()

            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds lvContainers for omid. Each row holds the container number, its shipmentcontainerid
    ''' in subitem 1, and "0" in subitem 2. Rows already linked to a transaction, where
    ''' TransContainerID is above 0, are shown in red. DeleteContainerFlag stays False here, so
    ''' checks made during the rebuild write nothing.
    ''' </summary>
    Private Sub fill_ListviewContainer()
        DeleteContainerFlag = False
        Dim Count As Integer

        Dim all As ArrayList
        Dim c As New shipmentcontainer(0, Nothing, "", "", 0, Nothing, "", "", 0, Nothing, Nothing, Nothing, False, 0, Nothing)

        lvContainers.Items.Clear()
        Try
            all = c.selectshipmentcontainer(omid)
            For Each container As shipmentcontainer In all
                Dim itemx As New ListViewItem(container.containerNumber)
                With itemx.SubItems
                    ' ItemChecked reads subitem 1 as the id to add to a transaction and subitem 2
                    ' as the id to delete.
                    .Add(container.shipmentcontainerid)
                    .Add("0")
                End With

                itemx.Tag = container
                ' The form's Tag is overwritten for each row, so it ends up holding the last
                ' container listed. An empty result leaves it unchanged.
                Me.Tag = container
                lvContainers.Items.Add(itemx)
                Count = Count + 1
                If container.TransContainerID > 0 Then
                    itemx.UseItemStyleForSubItems = True
                    itemx.ForeColor = Color.Red
                End If


            Next
            ' The count shows 0 when the master has no containers. The transaction list loads only
            ' after every row exists, and it is skipped if the select throws.
            lblContainers.Text = Count
            loadTransactionContainerList()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDestination_Click(sender As Object, e As EventArgs) Handles btnDestination.Click
        UIDestination.ShowDialog()
        Dim c As New loadsticombos
        c.loadDestinationSale(cboOrigin)
        c.loadDestinationSale(cboDestination)
    End Sub

    Private Sub cboDestination_Click(sender As Object, e As EventArgs) Handles cboDestination.Click
        ' Uses the form-level cb instance, unlike the yard destination combo, which creates its
        ' own. The list is reloaded on every click.
        cb.loadDestinationSale(cboDestination)
    End Sub

    Private Sub cboDestination_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDestination.SelectedIndexChanged
        Try
            ' destID is shared with cboYardDestination, so whichever combo changed last sets it.
            destID = CType(cboDestination.SelectedItem, destination).destinationID

        Catch ex As Exception

        End Try
    End Sub

    Private Sub rbAirline_CheckedChanged(sender As Object, e As EventArgs) Handles rbAirline.CheckedChanged
        Try
            ' This handler is wired only to rbAirline, but whichever radio button is checked when
            ' it fires decides which vendor list loads.
            If rbShippingLine.Checked() = True Then
                loadshippinglines()
                cboVendor.Text = shipline
            Else
                If rbAgent.Checked = True Then
                    loadagents()
                ElseIf rbAirline.Checked = True Then
                    loadAirlines()
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadMasterContainers()
        Dim c As New loadsticombos
        ' After a failed yard lookup myomid is 0, so the combo is filled for master id 0.
        c.loadMasterContainers(cboContainer, myomid)
    End Sub

    Private Sub txtBLYard_TextChanged(sender As Object, e As EventArgs) Handles txtBLYard.TextChanged
        Try

            If txtBLYard.Text.Length > 0 Then
                Dim bl As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                bl = bl.selectHouseByHseLading(txtBLYard.Text)

                ' Unlike txtHouseBL, a miss here shows no not-found panel and keeps the earlier
                ' clientid and ohid.
                If bl.oceanmaster Is Nothing Then
                    myomid = 0
                    txtBLYard.Focus()
                    pnlYardClient.Visible = False
                Else
                    lblYardClient.Text = bl.consignee.name + " [" + bl.consignee.clientnumber + " ]"

                    clientid = bl.consignee.clientid
                    ohid = bl.norrarixid
                    pnlYardClient.Visible = True

                    myomid = bl.oceanmaster.oceanmasterid

                End If
                ' This runs whether or not the BL was found. On no match, the container list is
                ' reloaded with myomid reset to 0.
                loadMasterContainers()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboYard_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboYard.SelectedIndexChanged
        ' There is no Try in this handler, so an exception from the cast is not caught here.
        yardID = CType(cboYard.SelectedItem, yard).yardid
    End Sub

    Private Sub cboYardDestination_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboYardDestination.SelectedIndexChanged
        Try
            destID = CType(cboYardDestination.SelectedItem, destination).destinationID

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboYardDestination_Click(sender As Object, e As EventArgs) Handles cboYardDestination.Click
        Dim cb As New loadsticombos
        cb.loadDestinationSale(cboYardDestination)
    End Sub

    Private Sub lvContainers_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvContainers.ItemChecked
        ' The handler does nothing unless DeleteContainerFlag is True. fill_ListviewContainer
        ' always leaves the flag False, so checks made during a reload write nothing.
        If Not DeleteContainerFlag Then Return
        Try
            Dim shipcontainerid As Integer
            Dim sc As New shipmentcontainer(0, Nothing, "", "", 0, Nothing, "", "", 0, Nothing, Nothing, Nothing, False, 0, Nothing)
            Dim pettyc As New pettycashtransaction(0, Nothing, 0, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "", "", "", "Pending", Nothing, "", Nothing, "", Nothing, "", 0, Nothing, Nothing, Nothing)


            If e.Item.Checked() = True Then
                lblSelected.Text = CType(lvContainers.CheckedItems.Count, Integer)
                ' A check adds the row's container to the current transaction only when transid is
                ' positive. For example, row id 57 with transid 12 links container 57 to
                ' transaction 12.
                If DeleteContainerFlag And transid > 0 Then
                    pettyc.pettycashtransid = transid
                    pettyc.Container = New shipmentcontainer(e.Item.SubItems(1).Text, Nothing, "", "", 0, Nothing, "", "", 0, Nothing, Nothing, Nothing, False, 0, Nothing)
                    pettyc.aAddPettyCashContainer()

                End If
            Else
                Try
                    ' A probe parse: if subitem 2 is missing or not an integer, the handler exits
                    ' before deleting or updating lblSelected.
                    Dim cont As Integer = e.Item.SubItems(2).Text
                Catch ex As Exception
                    Exit Sub
                End Try

                If DeleteContainerFlag Then
                    ' Rows built by fill_ListviewContainer hold "0" in subitem 2, so unchecking
                    ' such a row passes 0.
                    shipcontainerid = CType(e.Item.SubItems(2).Text, Integer)
                    sc.DeleteTransactionContainer(shipcontainerid)
                End If

                lblSelected.Text = CType(lvContainers.CheckedItems.Count, Integer)

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lnkAddBLContainer_LinkClicked(sender As Object, e As EventArgs) Handles lnkAddBLContainer.LinkClicked
        ' Adding containers needs a found master. The list is refilled after the dialog closes, so
        ' new containers appear.
        If omid > 0 Then

            Dim cont As New UIContainers(omid, txtBLNo.Text)

            cont.ShowDialog()
            fill_ListviewContainer()
        End If
    End Sub

    Private Sub btnOperationalExpenseBL_Click(sender As Object, e As EventArgs) Handles btnOperationalExpenseBL.Click
        UICurrentShipment.ShowDialog()
    End Sub

    Private Sub cboOrigin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOrigin.SelectedIndexChanged
        Try
            ' cboOrigin is filled by btnDestination_Click. A failed cast keeps the previous
            ' origID.
            origID = CType(cboOrigin.SelectedItem, destination).destinationID

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpDate.ValueChanged

    End Sub

End Class
