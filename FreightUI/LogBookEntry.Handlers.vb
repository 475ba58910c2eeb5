' Turns each combo selection into the id fields, such as clientID, driverID, carID, OriginID,
' destID, yardID and activityID, that SaveInfo and UpdateInfo read when they build a LogBook. Each
' selection handler exits on an empty selection and ignores exceptions, so the previous id stays
' in place. The helper buttons open their windows modally and reload the matching combo after they
' close. The date controls and refresh pass a range to loadAll, while typing in the search box
' runs Search instead.
Imports LansaVex

' Handlers of the log book's controls.
Partial Public Class LogBookEntry

    Private Sub loadCustomers()
        Dim ct As New loadsticombos
        ct.loadAllclients(cboCustomers)
    End Sub

    ''' <summary>
    ''' Both events are handled, so a user pick runs this twice; the assignments give the same
    ''' result each time.
    ''' </summary>
    Private Sub Cboactivity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cboactivity.SelectedIndexChanged, Cboactivity.SelectionChangeCommitted
        Try
            If Cboactivity.SelectedItem Is Nothing Then Exit Sub
            Dim act As logactivity = CType(Cboactivity.SelectedItem, logactivity)
            activityID = act.logactivityid
            actype = act.logactivitytype
            ' Booking activities carry the booking details (containers booked and received).
            grpBooking.Visible = act.logactivityname.ToLower.Contains("booking")
            nudNoOfDays.Visible = grpBooking.Visible
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CboOrigin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboOrigin.SelectedIndexChanged
        Try
            If CboOrigin.SelectedItem Is Nothing Then Exit Sub
            OriginID = CType(CboOrigin.SelectedItem, destination).destinationID
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Cbodestination_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cbodestination.SelectedIndexChanged
        Try
            If Cbodestination.SelectedItem Is Nothing Then Exit Sub
            destID = CType(Cbodestination.SelectedItem, destination).destinationID
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboLocation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboLocation.SelectedIndexChanged
        Try
            If cboLocation.SelectedItem Is Nothing Then Exit Sub
            ' Unlike the other ids, this one takes effect at once, without pressing Save.
            vehLocID = CType(cboLocation.SelectedItem, destination).destinationID
            ' The vehicle of the log is moved to the chosen location.
            If carID > 0 Then changeVehLocation()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboCustomers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCustomers.SelectedIndexChanged
        Try
            If cboCustomers.SelectedItem Is Nothing Then Exit Sub
            clientID = CType(cboCustomers.SelectedItem, client).clientid
            ' The waybill button is enabled only for a positive client id.
            btnWaybill.Enabled = clientID > 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDriver.SelectedIndexChanged
        Try
            If cboDriver.SelectedItem Is Nothing Then Exit Sub
            driverID = CType(cboDriver.SelectedItem, employee).employeeid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboVehicle_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVehicle.SelectedIndexChanged
        Try
            If cboVehicle.SelectedItem Is Nothing Then Exit Sub
            ' This also fires when code sets cboVehicle.Text, as lvResult_Click does, so here it
            ' only records carID without reloading the list.
            carID = CType(cboVehicle.SelectedItem, logcompanyvehicle).vehicleid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A vehicle picked by the user shows that vehicle's logs for the chosen dates.
    ''' </summary>
    Private Sub cboVehicle_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboVehicle.SelectionChangeCommitted
        Try
            If cboVehicle.SelectedItem Is Nothing Then Exit Sub
            carID = CType(cboVehicle.SelectedItem, logcompanyvehicle).vehicleid
            ' SelectionChangeCommitted fires only for a user pick, so the list is filtered by
            ' vehicle only then.
            loadAll(dtpFrom.Value.Date, dtpTo.Value.Date, carID)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboYard_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboYard.SelectedIndexChanged
        Try
            If cboYard.SelectedItem Is Nothing Then Exit Sub
            yardID = CType(cboYard.SelectedItem, yard).yardid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnYard_Click(sender As Object, e As EventArgs) Handles btnYard.Click
        AddYard.ShowDialog()
        loadYards()
    End Sub

    Private Sub btnLocation_Click(sender As Object, e As EventArgs) Handles btnLocation.Click
        UIDestination.ShowDialog()
        ' The location window can change the list behind activity, origin, destination and
        ' location, so all four are reloaded.
        loadPnlmaincombos()
    End Sub

    Private Sub btnNewCustomer_Click(sender As Object, e As EventArgs) Handles btnNewCustomer.Click
        AddClients.ShowDialog()
        loadCustomers()
    End Sub

    Private Sub btnBookings_Click(sender As Object, e As EventArgs) Handles btnBookings.Click
        UIBookingList.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the containers of the selected log's shipment for its client.
    ''' </summary>
    Private Sub btnContainers_Click(sender As Object, e As EventArgs) Handles btnContainers.Click
        ' MasterID comes from index 24 of the row clicked in lvResult_Click and stays 0 until a
        ' row is clicked.
        Dim frm As New UIShipYardContainers(MasterID, clientID)
        frm.ShowDialog()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click, LinkLabel1.LinkClicked
        loadAll(dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' An lgid of 0 means no log is selected.
            If lgid = 0 Then Exit Sub
            If MsgBox("Delete this log?", vbQuestion + vbYesNo) = vbNo Then Exit Sub
            Dim mLog As New LogBook(lgid)
            If mLog.DeleteLog() Then
                lblsaveresults.Text = "Delete Successful"
                ' lgid is cleared so a second press does nothing until another row is clicked.
                lgid = 0 : cleaner() : btnDelete.Enabled = False
                btnAdd.Text = "&Add" : btnExit.Text = "E&xit"
                loadAll(dtpFrom.Value.Date, dtpTo.Value.Date)
            Else
                lblsaveresults.Text = "Delete Unsuccessful"
            End If
            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any caption not listed, including empty text, leaves both pickers and the list untouched.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged, cboDate.SelectionChangeCommitted
        Try
            Dim d As Date = Date.Today
            Select Case cboDate.Text
                Case "Today"
                    dtpFrom.Value = d : dtpTo.Value = d
                Case "Yesterday"
                    dtpFrom.Value = d.AddDays(-1) : dtpTo.Value = d.AddDays(-1)
                Case "This month"
                    dtpFrom.Value = New Date(d.Year, d.Month, 1)
                    dtpTo.Value = New Date(d.Year, d.Month, Date.DaysInMonth(d.Year, d.Month))
                Case "Last month"
                    ' For a date in January, lm is 1 December of the previous year and dtpTo
                    ' becomes 31 December of that year.
                    Dim lm As Date = New Date(d.Year, d.Month, 1).AddMonths(-1)
                    dtpFrom.Value = lm
                    dtpTo.Value = New Date(lm.Year, lm.Month, Date.DaysInMonth(lm.Year, lm.Month))
                Case "This month to date"
                    dtpFrom.Value = New Date(d.Year, d.Month, 1) : dtpTo.Value = d
                Case "This year"
                    dtpFrom.Value = New Date(d.Year, 1, 1) : dtpTo.Value = New Date(d.Year, 12, 31)
                Case "This year to date"
                    dtpFrom.Value = New Date(d.Year, 1, 1) : dtpTo.Value = d
                Case "Last year"
                    dtpFrom.Value = New Date(d.Year - 1, 1, 1) : dtpTo.Value = New Date(d.Year - 1, 12, 31)
                Case "Last year to date"
                    ' AddYears(-1) on 29 February gives 28 February of the year before.
                    dtpFrom.Value = New Date(d.Year - 1, 1, 1) : dtpTo.Value = d.AddYears(-1)
                Case Else
                    Exit Sub
            End Select
            loadAll(dtpFrom.Value.Date, dtpTo.Value.Date)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp, dtpTo.CloseUp
        ' The range is never left reversed; for example, From on the 10th with To on the 5th moves
        ' To to the 10th.
        If dtpTo.Value < dtpFrom.Value Then dtpTo.Value = dtpFrom.Value
        loadAll(dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub

    Private Sub dtpFrom_ValueChanged(sender As Object, e As EventArgs) Handles dtpFrom.ValueChanged
        ' The week label follows only the From date, including when a date shortcut sets it.
        lblWkNumber.Text = lc.GetWeekNumber(dtpFrom.Value)
    End Sub

    Private Sub dtplogdate_CloseUp(sender As Object, e As EventArgs) Handles dtplogdate.CloseUp
        txtBilloflading.Focus()
    End Sub

    ''' <summary>
    ''' Amount is quantity times rate, e.g. 3 packages at 250 give 750.
    ''' </summary>
    Private Sub nudQty_ValueChanged(sender As Object, e As EventArgs) Handles nudQty.ValueChanged, txtRate.TextChanged
        Try
            ' With an empty rate, the amount keeps its previous text.
            If txtRate.Text = "" Then Exit Sub
            ' A non-numeric rate makes CDec throw, which is ignored and leaves the amount
            ' unchanged.
            txtAmount.Text = nudQty.Value * CDec(txtRate.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The job types are the ones the log list maps back to these buttons.
    ''' </summary>
    Private Sub rbAir_CheckedChanged(sender As Object, e As EventArgs) Handles rbAir.CheckedChanged, rbRoad.CheckedChanged, rbSea.CheckedChanged
        ' These changes fire for both the button being cleared and the one being set, so the last
        ' event leaves jbType matching the checked button; it is empty only when none is checked.
        If rbAir.Checked Then
            jbType = "AIR WAYBILL"
        ElseIf rbRoad.Checked Then
            jbType = "WAYBILL"
        ElseIf rbSea.Checked Then
            jbType = "FULL CONTAINER"
        Else
            jbType = ""
        End If
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        ' Search runs only once the trimmed text has three or more characters. Setting the text in
        ' the one-argument constructor also raises this event.
        If txtSearch.Text.Trim.Length > 2 Then Search()
    End Sub

End Class
