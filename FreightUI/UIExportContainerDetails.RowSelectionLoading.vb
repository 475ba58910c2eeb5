' Event handlers and loaders that copy the rows selected in the form's list views (terminal,
' shipside, booked containers, pending shipping, permits) into form-level fields and input
' controls. Each loader awaits a 10 ms delay, loops over the list's SelectedObjects and returns a
' status string, "OK" or "error". Because each loader assigns the same fields on every pass, the
' last selected row wins. The fields hold whichever list was read most recently. A click handler
' can check the returned string before doing more work, as lvPermits_Click does.
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports ComponentFactory.Krypton.Toolkit
Imports MySql.Data.MySqlClient
Imports LansaVex

Partial Public Class UIExportContainerDetails
    Inherits System.Windows.Forms.Form

    Private Async Function GetLvTerminalObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        ' A Try with an empty Finally catches nothing, so a missing link in the object chain
        ' raises an exception to whoever awaits this function.
        Try
            For Each obj As package In lvTerminal.SelectedObjects
                Dim target As package = obj
                ' These fields are assigned but never cleared, so with no selection they keep the
                ' previous values.
                NorrarixID = obj.norrarix.norrarixid
                LogID = obj.norrarix.oceanmaster.ShipmentContainer.LogBook.LogID
                airfrt = obj.norrarix.oceanmaster.Airfreight
                JType = obj.norrarix.oceanmaster.JobType
                yardID = obj.norrarix.oceanmaster.ShipmentContainer.YardContainer.Yard.yardid
                containerID = obj.norrarix.oceanmaster.ShipmentContainer.shipmentcontainerid
                OceanMasterBL = obj.norrarix.oceanmaster.billoflading
                MasterBLID = obj.norrarix.oceanmaster.oceanmasterid
                ClientID = obj.norrarix.consignee.clientid
                clientname = obj.norrarix.consignee.name
                cboTerminalContainerStatus.Text = target.norrarix.oceanmaster.ShipmentContainer.containerStatus
                cboMainClient.Text = clientname
                cboClient.Text = clientname
                ' A failed booking lookup is swallowed here, so BookID keeps its prior value and
                ' the rest of the row still loads.
                Try
                    BookID = obj.norrarix.oceanmaster.ShipmentContainer.Booking.bookingid
                Catch ex As Exception
                End Try
                cboTerminal.Text = obj.norrarix.oceanmaster.ShipmentContainer.YardContainer.Yard.name
                ' Runs once per selected row, after that row's IDs have been set.
                SelectContainerPaymentsMade()
            Next
        Finally
        End Try
        ' Runs once after the loop, even when nothing is selected.
        loadShipmentPermits()
        Return "OK"
    End Function

    Private Async Function GetLvShipsideObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        Try
            For Each obj As package In lvShipside.SelectedObjects
                Dim target As package = obj

                NorrarixID = obj.norrarix.norrarixid
                LogID = obj.norrarix.oceanmaster.ShipmentContainer.LogBook.LogID
                yardID = obj.norrarix.oceanmaster.ShipmentContainer.YardContainer.Yard.yardid
                containerID = obj.norrarix.oceanmaster.ShipmentContainer.shipmentcontainerid
                OceanMasterBL = obj.norrarix.oceanmaster.billoflading
                MasterBLID = obj.norrarix.oceanmaster.oceanmasterid
                ClientID = obj.norrarix.consignee.clientid
                clientname = obj.norrarix.consignee.name
                cboShipSideStatus.Text = target.norrarix.oceanmaster.ShipmentContainer.containerStatus
                ' Called inside the loop, after this row's status has been written to
                ' cboShipSideStatus.
                fillShipsideStatus()
            Next
        Finally
        End Try

        Return "OK"
    End Function
    Private Async Function GetLvBookingObjects() As Task(Of String)
        ' Unlike the other loaders, the delay sits inside the Try, and any exception becomes an
        ' "error" result instead of propagating.
        Try
            Await Threading.Tasks.Task.Delay(10)
            For Each obj As LansaVex.LogBook In lvBookedContainers.SelectedObjects
                Dim target As LogBook = obj
                MasterBLID = obj.Oceanmaster.oceanmasterid
                LogID = target.LogID
                ClientID = target.Customer.clientid
                clientname = target.Customer.name
                OceanMasterBL = target.Oceanmaster.billoflading
                BookedRef = target.Billoflading
            Next

        Catch ex As Exception
            Return "error"
        End Try

        Return "OK"
    End Function

    Private Async Function GetPendingShipping() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        Try
            For Each obj As LansaVex.trackingcontainerexport In lvFHS.SelectedObjects
                Dim target As LansaVex.trackingcontainerexport = obj
                cboPendingStatus.Text = target.containerStatus
                ' The status as loaded is kept separately from the combo box, which the user may
                ' change.
                oldStatus = target.containerStatus
                txtPendingRemarks.Text = target.ContainerRemarks
                ' Any value other than True, including False, leaves the box unchecked.
                If target.QuotationSent = True Then
                    chkbxQuotationSent.Checked = True
                Else
                    chkbxQuotationSent.Checked = False
                End If
                If target.TransportToTerminal = True Then
                    chkbxTransportToTerminal.Checked = True
                Else
                    chkbxTransportToTerminal.Checked = False
                End If
            Next

        Finally
        End Try
        Return "OK"
    End Function

    Private Async Sub lvPending_Click(sender As Object, e As EventArgs) Handles lvPending.Click
        ' The returned status string is not checked here.
        Await GetLvPendingPendingObjects()
    End Sub
    Private Async Function GetLvPermitObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        Try
            For Each obj As LansaVex.exportpermit In lvPermits.SelectedObjects
                Dim target As LansaVex.exportpermit = obj
                ' The export permit's ID is stored in the field named ImportPermitID.
                ImportPermitID = target.exportPermitID
                txtPermitDetails.Text = target.permitDescription
                txtPermitNo.Text = target.permitNumber
                txtPermitRemarks.Text = target.Remarks
                cboPermitName.Text = target.Permit.PermitName
                cboPermitMDA.Text = target.Permit.MDA.name
                dtpDateApplied.Value = target.DateApplied
                dtpPermitDate.Value = target.permitDate
                permitNameID = target.Permit.permitid
            Next
            ' Reached only when every row loaded without error, including when nothing is
            ' selected. The buttons switch to edit mode.
            btnAddMDA.Text = "&Edit"
            btnExitMDA.Text = "&Cancel"
        Catch ex As Exception
            ' Shows the error and returns "error", so lvPermits_Click exits before touching the
            ' status label.
            MsgBox(ex.Message)
            Return "error"
        End Try
        Return "OK"
    End Function
    Private Async Sub lvPermits_Click(sender As Object, e As EventArgs) Handles lvPermits.Click
        If Await GetLvPermitObjects() <> "OK" Then
            Exit Sub
        End If
        ' The DateTime is compared with the string "01-01-2001" through conversion. That date
        ' means no permit date yet, so the label counts working days from the applied date to
        ' today. Any other date counts working days from the applied date to the permit date.
        If dtpPermitDate.Value = "01-01-2001" Then
            lblPermitDateSatus.Text = "APPLIED " & getWorkingDaysBetween(Me.dtpDateApplied.Value.Date, Now.Date) & " DAY(S) AGO"
        ElseIf dtpPermitDate.Value <> "01-01-2001" Then
            lblPermitDateSatus.Text = "TOOK " & getWorkingDaysBetween(Me.dtpDateApplied.Value.Date, dtpPermitDate.Value.Date) & " DAY(S) TO GET"
        End If
    End Sub
End Class
