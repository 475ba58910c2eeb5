' Loads the export container lists behind the form's five navigator pages, and saves pending and
' terminal status updates, permits and payments for the selected container. On load the combos are
' filled and refreshLists fills every page; after that, a page change or the refresh link reloads
' lists. The list click handlers set shared fields such as NorrarixID, containerID, LogID and
' ClientID, and the save, delete and dialog methods here read them, so a row must be selected
' first. A NorrarixID of 0 counts as no selection, and loadTerminalShipment and ShippedThisMonth
' reset it to 0, so a row must be chosen again after those loads.
Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports ComponentFactory.Krypton.Toolkit
Imports MySql.Data.MySqlClient
Imports LansaVex
Imports Image = System.Drawing.Image


Partial Public Class UIExportContainerDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The click reads the selected terminal row into the shared fields, then shows that
    ''' container's terminal updates and the client's bookings.
    ''' </summary>
    Private Async Sub lvTerminal_Click(sender As Object, e As EventArgs) Handles lvTerminal.Click
        Try
            ' Enabled again once the loads below finish; an error that reaches the Catch leaves it
            ' disabled.
            btnTerminalUpdate.Enabled = False

            ' Awaited so the terminal status is filled only after the terminal records finish
            ' reloading.
            Await GetLvTerminalObjects()
            fillTerminalStatus()

            ' Starts only after the status fill, so it runs once the shared fields hold the
            ' clicked row.
            LoadClientBookings()
            btnTerminalUpdate.Enabled = True
        Catch ex As Exception
            btnTerminalUpdate.Enabled = False
            MsgBox(ex.Message)
        End Try
    End Sub
#Region "Form, lists and pending / terminal updates"

    ''' <summary>
    ''' The combos are filled before any list loads. loadPermitNames uses whatever mdaID holds at
    ''' this point.
    ''' </summary>
    Private Sub UIExportContainerDetails_Load(sender As Object, e As EventArgs) Handles Me.Load
        cb.loadContainerExportShipmentStatus(cboTerminalContainerStatus)
        loadYards()
        BookingLoadcombos()
        loadMDAs()
        loadPermitNames()
        refreshLists()
    End Sub

    ''' <summary>
    ''' loadTerminalShipment is an Async Sub and is not awaited. It returns at its first await, the
    ''' later loads go on, and the terminal list fills when its query completes.
    ''' </summary>
    Private Sub refreshLists()
        loadBookings()
        loadPendingShipment()
        loadTerminalShipment()
        loadShipsideShipment()
        ShippedThisMonth()
    End Sub

    Private Sub lnkRefresh_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        refreshLists()
    End Sub

    ''' <summary>
    ''' Reloads the list of the page brought forward, in the page order of the designer.
    ''' </summary>
    Private Sub krNavContainer_SelectedPageChanged(sender As Object, e As EventArgs) Handles krNavContainer.SelectedPageChanged
        ' Page indexes 0 to 4 follow the designer order. Any other index reloads nothing.
        Select Case krNavContainer.SelectedIndex
            Case 0
                loadBookings()
            Case 1
                loadPendingShipment()
            Case 2
                loadTerminalShipment()
            Case 3
                loadShipsideShipment()
            Case 4
                ShippedThisMonth()
        End Select
    End Sub

    Private Sub loadBookings()
        Try
            Dim lg As New LogBook
            lvBookedContainers.SetObjects(lg.SelectBookings())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub loadPendingShipment()
        Try
            Dim pkg As New package
            lvPending.SetObjects(pkg.selectExportPendingContainers())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub loadShipsideShipment()
        Try
            Dim pkg As New package
            lvShipside.SetObjects(pkg.selectExportShipsideContainers())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The search shows its result on the terminal page.
    ''' </summary>
    Private Sub Searchcontainer()
        Try
            Dim pkg As New package
            ' The BL text is trimmed before the search. On error the exception is discarded, and
            ' both the list and the page stay as they were.
            lvTerminal.SetObjects(pkg.SearchContainer(txtBL.Text.Trim))
            krNavContainer.SelectedIndex = 2
        Catch ex As Exception

        End Try
    End Sub

    Private Sub deleteInfoContainer()
        ' containerID is the last container read from a list selection. The pending list reloads
        ' only when the delete reports success.
        Dim Scont As New shipmentcontainer(containerID)
        If Scont.deleteshipmentcontainer() Then
            loadPendingShipment()
        End If
    End Sub

    Private Sub loadMDAs()
        cb.loadVendorsAgencyPermit(cboPermitMDA)
    End Sub

    ''' <summary>
    ''' The permit names of the M.D.A. chosen (mdaID).
    ''' </summary>
    Private Sub loadPermitNames()
        Try
            Dim p As New permit
            ' Cleared first so that repeated calls do not add the names twice. If the query
            ' throws, the combo stays empty.
            cboPermitName.Items.Clear()
            For Each pn As permit In p.selectpermit(mdaID)
                cboPermitName.Items.Add(pn)
            Next
            cboPermitName.DisplayMember = "PermitName"
            cboPermitName.ValueMember = "permitid"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SelectContainerPaymentsMade()
        Try
            ' Only the container id is needed to list its payments. The other constructor
            ' arguments are empty defaults.
            Dim pay As New exportpaymentmade(0, "", New shipmentcontainer(containerID))
            lvPaymentsMade.SetObjects(pay.SelectContainerPaymentsMade())
        Catch ex As Exception

        End Try
    End Sub

    Private Sub fillRel()
        Try
            Dim tce As New trackingcontainerexport
            ' Errors are discarded here, so the list may keep the rows of a previously selected
            ' container.
            lvFHS.SetObjects(tce.selecttrackingContainerExport(containerID))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lists the terminal updates of the container and shows the last one in the fields.
    ''' </summary>
    Private Sub fillTerminalStatus()
        Try
            Dim tce As New trackingcontainerexport
            Dim updates As ArrayList = tce.selecttrackingContainerExportTerminal(containerID)
            lvTerminalStatus.SetObjects(updates)
            If updates.Count > 0 Then
                ' The last element of the returned list fills the fields. With three updates,
                ' index 2 is used, and with none the fields keep their previous values.
                tce = updates(updates.Count - 1)
                chkbxGateOpened.Checked = tce.GateOpened
                chkbxTerminalChargesPaid.Checked = tce.TerminalChargesPaid
                chkbxEvacuatedToShipside.Checked = tce.EvacuatedToShipside
                txtTerminalContainerRemarks.Text = tce.ContainerRemarks
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the shipside updates of the container and shows the last one in the fields.
    ''' </summary>
    Private Sub fillShipsideStatus()
        Try
            Dim tce As New trackingcontainerexport
            Dim updates As ArrayList = tce.selecttrackingContainerExportTerminal(containerID)
            lvShipsideStatus.SetObjects(updates)
            If updates.Count > 0 Then
                tce = updates(updates.Count - 1)
                chkbxLoaded.Checked = tce.ShipLoaded
                chkbxClientInvoiceRaised.Checked = tce.InvoiceRaised
                chkbxShippingLineChargesPaid.Checked = tce.ShippingLineChargesPaid
                chkbxOBLGenerated.Checked = tce.OBLGenerated
                chkbxReadyForBilling.Checked = tce.ReadyForBilling
                chkbxVesselDeparture.Checked = tce.VesselDeparture
                txtShipSideRemarks.Text = tce.ContainerRemarks
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAddMDA_Click(sender As Object, e As EventArgs) Handles btnAddMDA.Click
        ' The caption is the mode, as on the booking button: Add leads to Save, Edit to Update.
        Select Case btnAddMDA.Text
            Case "&Add"
                ' NorrarixID of 0 means no shipment is selected, so no permit can be added.
                If NorrarixID = 0 Then
                    MsgBox("Please select a shipment", vbInformation, "Permits")
                    Exit Sub
                End If
                pnlMDA.Enabled = True
                btnAddMDA.Text = "&Save"
                btnExitMDA.Text = "&Cancel"
                lvPermits.Enabled = False
                lblResults.Text = ""
            Case "&Edit"
                pnlMDA.Enabled = True
                btnAddMDA.Text = "&Update"
                btnExitMDA.Text = "&Cancel"
                lvPermits.Enabled = False
                btnDeleteMDA.Enabled = True
            Case "&Save"
                ' Or evaluates both tests. Either an unchosen permit name (0) or an empty status
                ' blocks the save.
                If permitNameID = 0 Or cboPermitStatus.Text = "" Then
                    MsgBox("Please select the permit and its status", vbInformation, "Permits")
                    Exit Sub
                End If
                saveMDAInfo()
            Case "&Update"
                UpdateMDAInfo()
        End Select
    End Sub

    Private Sub btnFHSAdd_Click(sender As Object, e As EventArgs) Handles btnFHSAdd.Click
        ' NorrarixID and containerID come from the last pending selection.
        If NorrarixID = 0 Then
            MsgBox("Please select a container", vbInformation, "Container Status")
            Exit Sub
        End If
        If cboPendingStatus.Text = "" Then
            MsgBox("Put in the Status")
            cboPendingStatus.Focus()
            Exit Sub
        End If
        Dim tce As New trackingcontainerexport
        With tce
            .DateUpdated = Now.Date
            .mynorrarix = New norrarix(NorrarixID)
            .containerStatus = cboPendingStatus.Text
            .ContainerRemarks = txtPendingRemarks.Text
            .AddContainerExportTrackingStatus()
            .User = New User(myuserid)
            .ShipmentContainer = New shipmentcontainer(containerID)
            .QuotationSent = chkbxQuotationSent.Checked
            .TransportToTerminal = chkbxTransportToTerminal.Checked
        End With
        ' The terminal row is added only after the tracking row has saved and the transport box
        ' was checked. fillRel and the pending reload run only on success.
        If tce.addtrackingContainerExport Then
            ' Sent to the terminal: the Terminal screen lists it (at its BL's loading terminal, not yet loaded).
            If tce.TransportToTerminal Then
                Dim tc As New terminalContainer(0, 0, Nothing, tce.ShipmentContainer, New LogBook(LogID), tce.User, #1/1/2000#, Now.Date, New terminal(0), New client(ClientID))
                tc.addterminalContainer()
            End If
            lblRelExamSaveInfo.Text = "Update Successful"
            fillRel()
            loadPendingShipment()
        Else
            lblRelExamSaveInfo.Text = "Not Updated"
        End If
        ' Runs after every path that gets past the checks above, whether the save succeeded or
        ' not.
        worker.Start()
    End Sub

    ''' <summary>
    ''' Saves the terminal update of the selected container, records a payment typed with it, and
    ''' moves the checked or selected containers to the chosen yard when they are evacuated.
    ''' </summary>
    Private Sub btnTerminalUpdate_Click(sender As Object, e As EventArgs) Handles btnTerminalUpdate.Click
        ' Same checks as the pending update, but they read the terminal status combo.
        If NorrarixID = 0 Then
            MsgBox("Please select a container", vbInformation, "Container Status")
            Exit Sub
        End If
        If cboTerminalContainerStatus.Text = "" Then
            MsgBox("Put in the Status")
            cboTerminalContainerStatus.Focus()
            Exit Sub
        End If
        Dim tce As New trackingcontainerexport
        With tce
            .DateUpdated = Now.Date
            .mynorrarix = New norrarix(NorrarixID)
            .containerStatus = cboTerminalContainerStatus.Text
            .ContainerRemarks = txtTerminalContainerRemarks.Text
            .AddContainerExportTrackingStatus()
            .User = New User(myuserid)
            .ShipmentContainer = New shipmentcontainer(containerID)
            .GateOpened = chkbxGateOpened.Checked
            .DateGateOpened = Now.Date
            .TerminalChargesPaid = chkbxTerminalChargesPaid.Checked
            .EvacuatedToShipside = chkbxEvacuatedToShipside.Checked
            .DateEvacuated = dtpEvacDate.Value.Date
        End With
        ' The result only sets the label. The payment, evacuation and reload steps below run even
        ' when this save fails.
        If tce.addtrackingContainerExportTerminal Then
            lblTerminalSaveResults.Text = "Update Successful"
        Else
            lblTerminalSaveResults.Text = "Not Updated"
        End If
        ' A payment is recorded only when both the type and the amount are filled. If(...) uses
        ' ModMain.freightCurrency, or a new default currency object when it is Nothing.
        If cboPayments.Text <> "" And txtAmount.Text <> "" Then
            Dim pay As New exportpaymentmade(0, cboPayments.Text, New shipmentcontainer(containerID), CDec(txtAmount.Text), New norrarix(NorrarixID), If(ModMain.freightCurrency, New LansaVex.freightcurrency))
            ' The payment fields are cleared and the payments list reloaded only when the payment
            ' saves, so a failed payment stays typed in.
            If pay.ExportcontainerPayments(myuserid) Then
                cboPayments.Text = ""
                txtAmount.Text = ""
                SelectContainerPaymentsMade()
            End If
        End If
        If chkbxEvacuatedToShipside.Checked Then
            ' Checked rows take priority: with one or more checked, EvacuateToShipSide runs,
            ' otherwise the selected rows go through EvacuateToShipSideMultiSelect.
            If lvTerminal.CheckedItems.Count > 0 Then
                EvacuateToShipSide()
            Else
                EvacuateToShipSideMultiSelect()
            End If
            ' The shipside list is reloaded so the evacuated containers appear there.
            loadShipsideShipment()
        End If
        fillTerminalStatus()
        ' This reload also resets NorrarixID to 0, so another update needs a new row selection.
        loadTerminalShipment()
        worker.Start()
    End Sub

    Private Sub chkbxTransportToTerminal_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxTransportToTerminal.CheckedChanged
        ' Transport vehicles can be opened only while the transport-to-terminal box is checked.
        btnVehicles.Enabled = chkbxTransportToTerminal.Checked
    End Sub

    Private Sub btnVehicles_Click(sender As Object, e As EventArgs) Handles btnVehicles.Click
        ' The dialog receives the current log, yard, client, container and booking ids. It is
        ' disposed after it closes, because a form shown with ShowDialog is not disposed
        ' automatically, and the pending list is then reloaded.
        Dim uitv As New UITransportVehicles(LogID, yardID, ClientID, containerID, BookID, 0, "")
        uitv.ShowDialog()
        uitv.Dispose()
        loadPendingShipment()
    End Sub

    Private Sub lnkBLInfo_LinkClicked(sender As Object, e As EventArgs) Handles lnkBLInfo.LinkClicked
        ' Opened as a non-modal MDI child of MainForm1 for the current master BL, so this form
        ' stays usable.
        Dim BL As New FullLoad(OceanMasterBL, 0, "")
        BL.MdiParent = MainForm1
        BL.Show()
    End Sub

    Private Sub lnkConsigneeInfo_LinkClicked(sender As Object, e As EventArgs) Handles lnkConsigneeInfo.LinkClicked
        Dim cl As New AddClients(ClientID)
        cl.ShowDialog()
    End Sub

#End Region
End Class
