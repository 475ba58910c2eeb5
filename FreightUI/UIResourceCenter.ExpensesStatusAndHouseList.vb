' Shows the money totals for one consolidation, moves its tracking status through discharge,
' transfer and unstuffing, and fills the list of its houses. totalexpenses reads expenses,
' deposit, refunds and invoice totals into labels, then works out profit from the text of those
' labels. Status changes go through lnkChangeStatus and btnOK: each records a tracking event with
' addomastertracking, then sets lblStatus, and lblStatus_TextChanged then picks the next link
' caption. fill_HouseListview loads the houses of masterID and, when there is exactly one, fills
' the house details and calls the other loaders, myAssignments among them. The form fields
' masterID, HouseID, clientID, hseBL and NoOfHouses carry state between these methods.
Imports LansaVex
Imports MailKit
Imports nativeSoftEncryption

Partial Public Class UIResourceCenter
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Profit is income plus company refund, minus expenses, tax, forwarder deposit, client refund
    ''' and totalMasterDiscount, all read back from label text. For example, 1000 + 0 - 400 - 50 -
    ''' 100 - 20 - 30 gives 400. Any exception, such as a blank label or an empty result list, is
    ''' swallowed, and later labels keep their old values.
    ''' </summary>
    Private Sub totalexpenses()

        ' Two separate masterexpenses objects for the same master: one gives the expense totals
        ' and the other the refunds.
        Dim expenses As New masterexpenses(0, 0, New OceanMaster(masterID)), refundExpenses As New masterexpenses(0, 0, New OceanMaster(masterID))
        Try
            Dim forwarderdeposit As New containerdeposit
            expenses = expenses.mastershipmentexpenses1()

            lblTotalExpenses.Text = CStr(expenses.masterinvoiceamount)

            Dim getallInvoices As New clientinvoice(0, 0, New norrarix(0, Nothing, "", New OceanMaster(masterID)))
            forwarderdeposit = forwarderdeposit.forwardercontainerdeposit(masterID)
            ' With no deposit, the label is set to 0 so that the profit sum below subtracts zero
            ' instead of failing on empty text.
            If forwarderdeposit Is Nothing = True Then
                lblForwarderdeposit.Text = 0
                lblForwarderdeposit.Visible = False
                lblLabelFordwDep.Visible = False
            Else
                lblForwarderdeposit.Text = forwarderdeposit.amountpaid
                lblForwarderdeposit.Visible = True
                lblLabelFordwDep.Visible = True
            End If


            Dim arrayExpectedInvoices As ArrayList = refundExpenses.shipmentRefunds()
            ' The company refund is always 0 here, and the client refund is taken from index 1 of
            ' the shipmentRefunds list.
            lblCompanyRefund.Text = 0
            lblClientRefund.Text = arrayExpectedInvoices(1)

            Dim arrayinvoices As ArrayList = getallInvoices.totalinvoice

            ' Only the first entry of totalinvoice is used, and its clientinvoiceid field is shown
            ' as the number of invoices.
            lblTotalIncome.Text = CType(arrayinvoices(0), clientinvoice).invoiceamount
            lblNoOfInvoices.Text = CType(arrayinvoices(0), clientinvoice).clientinvoiceid
            lblTotalUnpaidInvoices.Text = CType(arrayinvoices(0), clientinvoice).amoundue
            lblTotalInvoiceTax.Text = CType(arrayinvoices(0), clientinvoice).totaltax

            lblProfit.Text = Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(Decimal.Add(CDec(lblTotalIncome.Text), CDec(lblCompanyRefund.Text)), CDec(lblTotalExpenses.Text)), CDec(lblTotalInvoiceTax.Text)), CDec(lblForwarderdeposit.Text)), CDec(lblClientRefund.Text)), totalMasterDiscount)

            ' NoOfHouses holds the count from the last fill_HouseListview call, so it is stale if
            ' that has not run for this master.
            lblNoOfHouses.Text = NoOfHouses
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkChangeStatus_LinkClicked(sender As Object, e As EventArgs) Handles lnkChangeStatus.LinkClicked
        'check  if disharge if shipment has arrived
        Dim newstatus As New norrarixtracking
        Try

            ' Nothing changes unless the user answers Yes.
            Dim decision As MsgBoxResult = MsgBox("Are you sure you want to change consolidation status", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Status Confirmation")
            If decision = MsgBoxResult.Yes Then
                ' The next step is chosen by the exact link text, which must match the strings set
                ' in lblStatus_TextChanged.
                If lnkChangeStatus.Text = "Change status to discharged" Then
                    ' The ETA of the master selected in the BL list. Only dates after today block
                    ' discharge, so an arrival today is allowed. With no selected row, the
                    ' exception is swallowed and nothing changes.
                    If CType(lvBLList.SelectedObject, OceanMaster).eta.Date > Now.Date Then
                        MsgBox("You cannot discharge shipment that has not arrived", MsgBoxStyle.Exclamation, "Check ETA")
                        Exit Sub
                    Else

                        newstatus.eventname = "Discharged / Loaded"
                        newstatus.eventstatus = "Discharged in port"
                    End If
                ElseIf lnkChangeStatus.Text = "Change status to transferred" Then
                    newstatus.eventname = "Transferred"
                    newstatus.eventstatus = "Transferred to freight station"
                ElseIf lnkChangeStatus.Text = "Change status to unstuffed" Then

                    ' Unstuffing is not recorded here; the warehouse panel opens and btnOK_Click
                    ' saves it.
                    pnlWarehouse.Visible = True
                    Exit Sub
                End If
                ' The event is linked to the current master through a norrarix with id 0 that
                ' wraps it.
                newstatus.norrarix = New norrarix(0, Nothing, "", New OceanMaster(masterID))
                If CBool(newstatus.addomastertracking()) = True Then
                    ' Setting lblStatus raises lblStatus_TextChanged, which sets the next link text.
                    If lblStatus.Text = "Expected" Then
                        lblStatus.Text = "Discharged / Loaded"
                    ElseIf lblStatus.Text = "Discharged / Loaded" Then
                        lblStatus.Text = "Transferred"
                    End If
                End If
                ' Both lists are reloaded whether or not the tracking event was saved.
                fill_HouseListview(masterID)
                fill_TrackingListView()


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A warehouse must be chosen first. The warehouse record is saved before the tracking event,
    ''' and the event is only added once that save succeeds.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim unstuff As norrarixtracking = New norrarixtracking
        If cboWarehouse.Text = "" Then
            lblWarehouseError.Visible = True
            lblWarehouseError.Text = "Choose a warehouse"
            Exit Sub
        End If


        btnOK.Text = "O&K"

        Try
            If btnOK.Text = "O&K" Then


                Dim addunstuffwh As New unstuffedinwarehouse(0, cboWarehouse.Text, New OceanMaster(masterID))

                ' If the warehouse record is not saved, the error label is shown and the panel
                ' stays open.
                If CBool(addunstuffwh.addunstuffwarehouse) = True Then
                    unstuff.norrarix = New norrarix(0, Nothing, "", New OceanMaster(masterID))
                    unstuff.eventname = "Unstuffed"
                    unstuff.eventstatus = "Unstuffed into CFS"
                    If CBool(unstuff.addomastertracking()) = True Then
                        ' Unstuffed is the last status. The link is disabled because
                        ' lblStatus_TextChanged gives no next caption for it.
                        If lblStatus.Text = "Transferred" Then
                            lblStatus.Text = "Unstuffed"
                            lnkChangeStatus.Enabled = False
                        End If
                    End If
                    pnlWarehouse.Visible = False
                Else
                    lblWarehouseError.Visible = True
                End If
            Else
                pnlWarehouse.Visible = False

            End If
            ' Unlike the other handlers here, errors from the refresh and reload are shown in a
            ' message box.
            btnRefresh.PerformClick()

            fill_TrackingListView()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Unstuff status")
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Maps each status to the next action caption. Both "Discharged" and "Discharged / Loaded"
    ''' lead to transfer, and any other text leaves the caption unchanged.
    ''' </summary>
    Private Sub lblStatus_TextChanged(sender As Object, e As EventArgs) Handles lblStatus.TextChanged
        Try
            If lblStatus.Text = "Expected" Then
                lnkChangeStatus.Text = "Change status to discharged"

            ElseIf lblStatus.Text = "Discharged" OrElse lblStatus.Text = "Discharged / Loaded" Then
                lnkChangeStatus.Text = "Change status to transferred"
            ElseIf lblStatus.Text = "Transferred" Then
                lnkChangeStatus.Text = "Change status to unstuffed"
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The houses are looked up by masterID. The order of the subitems sets the indexes read below:
    ''' 0 is the bill of lading, 3 the tracking status, 8 the notes, 9 norrarixid, 11 clientid and
    ''' 12 the container status.
    ''' </summary>
    Private Sub fill_HouseListview(ByVal value As String)
        Dim shipper As ArrayList
        Try
            Dim norrarixs As New norrarix
            lvHouse.Items.Clear()

            Dim houseMaster As New OceanMaster(masterID)
            norrarixs.oceanmaster = houseMaster

            Dim ethouses As ArrayList = norrarixs.selectnorrarixs
            For Each eship As norrarix In ethouses

                Dim hse As New ListViewItem(eship.billoflading.ToString)

                With hse.SubItems
                    .Add(eship.consignee.name)
                    .Add(eship.notify)
                    .Add(eship.trackingstatus)
                    .Add(eship.oceanmaster.mycontainertype.containertypename)
                    .Add(eship.oceanmaster.containernumber)
                    .Add(eship.weight)
                    .Add(eship.volume)
                    .Add(eship.notes)

                    .Add(eship.norrarixid)
                    .Add(eship.oceanmaster.oceanmasterid)
                    .Add(eship.consignee.clientid)
                    .Add(eship.container_status)
                End With
                ' The Tag keeps the full norrarix object for later use by the row.
                hse.Tag = eship
                lvHouse.Items.Add(hse)
            Next

            ' This count is what totalexpenses shows as the number of houses.
            NoOfHouses = lvHouse.Items.Count

            Worker.Start()
            ' Details are filled only when there is exactly one house. With none or several, the
            ' detail labels and HouseID keep their earlier values.
            If lvHouse.Items.Count = 1 Then
                Dim itm As ListViewItem = lvHouse.Items.Item(0)
                lblBillOfLading.Text = itm.Text
                hseBL = itm.Text
                lblConsignee.Text = itm.SubItems(1).Text
                lblNotify.Text = itm.SubItems(2).Text
                lblHouseStatus.Text = itm.SubItems(3).Text
                HouseID = CInt(itm.SubItems(9).Text)
                clientID = CInt(itm.SubItems(11).Text)
                lblNotes.Text = itm.SubItems(8).Text
                lblContainerStatus.Text = itm.SubItems(12).Text

                ' Entries 0 and 1 are joined as the shipper and phone, and an empty list shows
                ' "Not Entered".
                shipper = norrarixs.selectnorrarixshippers(HouseID)
                If shipper.Count > 0 Then
                    lblShipper.Text = shipper(0) & " Phone: " & shipper(1)
                Else
                    lblShipper.Text = "Not Entered"

                End If
                btnUpdateNote.Enabled = True
                ' The charges and items are cleared before the loaders that depend on HouseID,
                ' clientID and hseBL run.
                lvCharges.Items.Clear()
                lvItems.Items.Clear()
                fill_PackageListview()
                fill_TrackingListView()
                fillHouseTracking()
                selectclientsbyBillLading()
                loadinvoices()
                myAssignments()

            End If

        Catch ex As Exception
            ' A failure in this method is shown to the user.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Fill house listview")
        End Try
    End Sub
    ''' <summary>
    ''' Lists the tasks and assigned employees for the current HouseID, so it must run after HouseID
    ''' is set.
    ''' </summary>
    Private Sub myAssignments()
        Try
            Dim assignment As New projecttaskTeam(New projecttask(0, New norrarix(HouseID)))
            lvAssignment.Items.Clear()

            Dim taskList As ArrayList = assignment.selectBLTasks()
            ' With no tasks, the view is left empty because it was already cleared.
            If taskList Is Nothing OrElse taskList.Count = 0 Then
                Exit Sub
            End If

            For Each myTsk As projecttaskTeam In taskList
                Dim mytskproject As New ListViewItem(myTsk.myemployee.Fullname)
                With mytskproject.SubItems
                    .Add(myTsk.projecttask.TaskName)
                    .Add(myTsk.projecttask.percentComplete)
                    ' A task end equal to the fixed date in the comparison is shown as blank.
                    ' Other end dates are shown as weekday, day, short month name and year.
                    If myTsk.projecttask.taskEnd = "1/1/2000" Then
                        .Add("")
                    Else
                        .Add(myTsk.projecttask.taskEnd.ToString("ddd, dd MMM yyyy"))
                    End If
                End With
                lvAssignment.Items.Add(mytskproject)
            Next
        Catch ex As Exception

        End Try
    End Sub

End Class
