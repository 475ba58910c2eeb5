' Deletes bookings, shipment logs and containers, reacts to clicks and check boxes on the form's
' lists, loads shipped and terminal packages, and writes an activity log when the form closes.
' Each delete first asks for a Yes/No confirmation. The Get routines copy identifiers from the
' selected list rows into form-level fields such as NorrarixID, LogID and payID. Handlers such as
' the log delete read those shared fields, so they act on whichever record was last selected.
Imports ComponentFactory.Krypton.Toolkit
Imports LansaVex

Partial Public Class UIExportContainerDetails
    Inherits System.Windows.Forms.Form

    Private Sub StiButton2_Click(sender As Object, e As EventArgs)
        LogBookEntry.ShowDialog()
    End Sub

    Private Sub chkbxVesselDeparture_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxVesselDeparture.CheckedChanged
        If chkbxVesselDeparture.Checked = True Then
            ' Ticking the box sets the ETD picker to today's date with no time part. Unticking it
            ' leaves the last value in place.
            dtpShipsideETD.Value = Now.Date
        End If
    End Sub

    Private Sub btnDeleteBooking_Click(sender As Object, e As EventArgs) Handles btnDeleteBooking.Click
        Try
            ' Only BookID identifies the booking; every other constructor argument is empty or a
            ' minimum value. The delete runs only on Yes, and any exception is shown in a message
            ' box instead of being raised.
            Dim bk As New booking(BookID, Nothing, 0D, 0D, Nothing, Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Date.MinValue, Date.MinValue, Date.MinValue, Date.MinValue)
            If MsgBox("Delete Booking?", vbQuestion + vbYesNo, "Status") = vbYes Then
                bk.deletebooking()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub lvBookingResults_Click(sender As Object, e As EventArgs) Handles lvBookingResults.Click
        ' The booking delete button is enabled only after the booking list has been clicked.
        btnDeleteBooking.Enabled = True
    End Sub

    Private Sub DeleteShipmentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteShipmentToolStripMenuItem.Click
        If MsgBox("Are you sure you want to delete this log", vbQuestion + vbYesNo) = vbYes Then
            ' The log is identified solely by LogID, which the pending-list selection sets.
            Dim slog As New LogBook(LogID, Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing)
            ' The pending list is reloaded only when DeleteLog returns True, so a failed delete
            ' leaves the list as it was.
            If slog.DeleteLog = True Then
                loadPendingShipment()
            End If
        End If
    End Sub

    Private Sub DeleteContainerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteContainerToolStripMenuItem.Click
        If MsgBox("Are you sure you want to delete this Container", vbQuestion + vbYesNo) = vbYes Then
            deleteInfoContainer()
        End If
    End Sub

    Private Sub ShippedThisMonth()
        Dim dt1, dt2 As Date
        Dim day, nbDaysInMonth As Int32
        Dim shippedlist As ArrayList
        day = 1
        ' For a 30-day month, dt1 becomes day 1 and dt2 becomes day 30, both at midnight, and this
        ' range is passed to the query.
        nbDaysInMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
        dt1 = New DateTime(Now.Year, Now.Month, 1)
        dt2 = New DateTime(Now.Year, Now.Month, nbDaysInMonth)

        Try
            ' NorrarixID is reset to 0 before the query, clearing any earlier selection.
            NorrarixID = 0
            Dim pkg As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            shippedlist = pkg.selectExportShipsideContainersByDate(dt1, dt2)
            lvShipped.SetObjects(shippedlist)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub lvShipside_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvShipside.ItemChecked
        ' The update button is enabled only when two or more rows are checked; this handler never
        ' disables it.
        If lvShipside.CheckedItems.Count > 1 Then btnShpsideUpdate.Enabled = True
    End Sub

    Private Sub EditShipmentDetailsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditShipmentDetailsToolStripMenuItem.Click
        Try
            Dim sle As New LogBookEntry(BookedRef)
            sle.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnBookings_Click(sender As Object, e As EventArgs) Handles btnBookings.Click
        UIBookingList.ShowDialog()
    End Sub

    Private Sub UIExportContainerDetails_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the form records the user name, user ID, a fixed activity text and category, and
        ' the result of GetIp.
        With Log
            .Createdby = myUserName
            .Activity = "CLOSED EXPORT CONTAINERS UPDATE FORM"
            .ActivityCategory = "FORMCLOSED"
            .CreatorId = myUserID
            .HostDescription = GetIp()
            .Log()
        End With
    End Sub

    Private Sub txtBL_KeyUp(sender As Object, e As KeyEventArgs) Handles txtBL.KeyUp
        If e.KeyData = Keys.Enter Then
            ' The search runs only on Enter with at least four characters. For example, "ABCD"
            ' searches, but "ABC" does nothing.
            If txtBL.TextLength > 3 Then
                Searchcontainer()
            End If
        End If
    End Sub

    Private Sub txtBL_TextChanged(sender As Object, e As EventArgs) Handles txtBL.TextChanged
    End Sub

    Private Sub chkbxCheckAllAtTerminal_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCheckAllAtTerminal.CheckedChanged
        If chkbxCheckAllAtTerminal.Checked = True Then
            lvTerminal.CheckAll()
        Else
            lvTerminal.UncheckAll()
        End If
    End Sub

    Private Sub chkbxCheckAllAtShipside_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCheckAllAtShipside.CheckedChanged
        If chkbxCheckAllAtShipside.Checked = True Then
            lvShipside.CheckAll()
        Else
            lvShipside.UncheckAll()
        End If
    End Sub

    Private Async Sub lvShipside_Click(sender As Object, e As EventArgs) Handles lvShipside.Click
        btnShpsideUpdate.Enabled = True
        ' The button is enabled before the selection is read, so it stays enabled even if reading
        ' the rows fails.
        Await GetLvShipsideObjects()
    End Sub

    Private Async Sub lvPaymentsMade_Click(sender As Object, e As EventArgs) Handles lvPaymentsMade.Click
        Await GetLvPaymentsObjects()
    End Sub

    Private Async Function GetLvPaymentsObjects() As Task(Of String)
        ' The short delay makes the method yield before it reads SelectedObjects, so the rest runs
        ' as a continuation.
        Await Threading.Tasks.Task.Delay(10)

        Dim paymentMade As exportpaymentmade
        Try
            ' When several rows are selected, payID ends up holding the last row's Paymentid.
            ' Errors are swallowed, and the method always returns "OK".
            For Each paymentMade In lvPaymentsMade.SelectedObjects
                With paymentMade
                    payID = paymentMade.Paymentid
                End With
            Next
        Catch ex As Exception
        End Try
        Return "OK"
    End Function

    Private Async Sub lvBookedContainers_Click(sender As Object, e As EventArgs) Handles lvBookedContainers.Click
        Await GetLvBookingObjects()
    End Sub


    Private Async Sub loadTerminalShipment()
        ' lvPermits is cleared before the terminal containers are fetched and bound to lvTerminal.
        lvPermits.Items.Clear()
        Try
            NorrarixID = 0
            Dim pkg As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            Dim shipments = Await pkg.selectExportTerminalContainers()
            lvTerminal.SetObjects(shipments)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Async Function GetLvPendingPendingObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        Dim pkg As package
        ' Each selected row overwrites the shared fields, so with several rows selected the last
        ' one wins. A row with a missing nested object throws, because there is no Try here.
        For Each pkg In lvPending.SelectedObjects
            With pkg
                NorrarixID = pkg.norrarix.norrarixid
                LogID = pkg.norrarix.oceanmaster.ShipmentContainer.LogBook.LogID
                yardID = pkg.norrarix.oceanmaster.ShipmentContainer.YardContainer.Yard.yardid
                containerID = pkg.norrarix.oceanmaster.ShipmentContainer.shipmentcontainerid
                MasterBLID = pkg.norrarix.oceanmaster.oceanmasterid
                OceanMasterBL = pkg.norrarix.oceanmaster.billoflading
                ClientID = pkg.norrarix.consignee.clientid
                clientname = pkg.norrarix.consignee.name
                ' The combo box shows the container status for editing, while oldStatus keeps the
                ' status as it was loaded.
                cboPendingStatus.Text = pkg.norrarix.oceanmaster.ShipmentContainer.containerStatus
                oldStatus = pkg.norrarix.oceanmaster.ShipmentContainer.containerStatus
            End With
        Next
        ' The Add button is enabled and fillRel runs even when no row is selected.
        btnFHSAdd.Enabled = True
        fillRel()
        Return "OK"
    End Function


End Class
