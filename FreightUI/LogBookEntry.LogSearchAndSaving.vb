' Fills the lvResults list view with log book records, either from a text search or from a date
' range with an optional vehicle filter. A clicked row is copied back into the entry controls by
' fixed sub-item positions. The Add button's caption drives the entry workflow: Add leads to Save,
' Edit leads to Update, and Cancel returns to Add. Saving and updating build a LogBook from the
' controls and from form fields such as lgid, clientID, carID, driverID and jbType. When the
' booking group is visible, a booking is written too. The worker timer then clears the status
' labels.
Imports System.Drawing.Imaging
Imports LansaVex
Imports nativeSoftEncryption
Imports System.Deployment.Application
Imports FontAwesome.Sharp


Partial Public Class LogBookEntry
    Inherits System.Windows.Forms.Form

#Region "Load methods"

    ''' <summary>
    ''' Clears the list and fills it with the logs whose search matches txtSearch.Text, one row per
    ''' log. The column order must match the indexes read in lvResult_Click. Any exception is
    ''' swallowed, so a failure partway leaves only the rows added so far.
    ''' </summary>
    Sub Search()
        Try
            lvResults.Items.Clear()
            Dim gl As New LogBook
            Dim logs As New ArrayList
            logs = gl.SearchLogs(txtSearch.Text)
            For Each mylog As LogBook In logs
                ' The item text holds the vehicle registration, so SubItems(0) is that text and
                ' each Add below lands at the next index: bill of lading at 1, log date at 2, up
                ' to job type at 25.
                Dim item As New ListViewItem(mylog.companycar.VehicleReg)
                item.SubItems.Add(mylog.Billoflading)
                item.SubItems.Add(mylog.LogDate)
                item.SubItems.Add(mylog.Customer.name)
                item.SubItems.Add(mylog.Destinationlocation.destinationName)
                item.SubItems.Add(mylog.LogDetails)
                item.SubItems.Add(mylog.LogID)
                ' Sub-item 7 shows the customer as name plus client number, for example "ACME [ 42
                ' ]". The click handler copies exactly this text into cboCustomers.
                item.SubItems.Add(mylog.Customer.name + " [ " + mylog.Customer.clientnumber + " ]")
                item.SubItems.Add(mylog.Customer.clientid)
                item.SubItems.Add(mylog.Internalvehicle)
                item.SubItems.Add(mylog.companycar.VehicleReg + " | " + mylog.companycar.description)
                item.SubItems.Add(mylog.myemployee.Name)
                item.SubItems.Add(mylog.LogStatus)
                item.SubItems.Add(mylog.DeliveryNote)
                item.SubItems.Add(mylog.Rate)
                item.SubItems.Add(mylog.Startlocation.destinationName)
                item.SubItems.Add(mylog.companycar.vehicleid)
                item.SubItems.Add(mylog.logactivity.logactivityname)
                item.SubItems.Add(mylog.Yard.name)
                item.SubItems.Add(mylog.PackageDescription)
                item.SubItems.Add(mylog.Qty)
                item.SubItems.Add(mylog.Amount)
                item.SubItems.Add(mylog.Tonnage)
                item.SubItems.Add(mylog.myemployee.employeeid)
                item.SubItems.Add(mylog.Oceanmaster.oceanmasterid)
                ' Sub-item 25 is the job type text. lvResult_Click compares it with fixed literals
                ' to pick the transport radio button.
                item.SubItems.Add(mylog.Oceanmaster.JobType)

                lvResults.Items.Add(item)
            Next
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Uses the same column layout as Search, filtered by the two dates and vID, which defaults to
    ''' 0. The Exit caption and list re-enable only run when no exception occurs; the catch leaves
    ''' both as they were.
    ''' </summary>
    Sub loadAll(ByVal date1 As Date, ByVal date2 As Date, Optional ByVal vID As Integer = 0)
        Try
            lvResults.Items.Clear()
            Dim gl As New LogBook
            Dim logs As New ArrayList
            logs = gl.SelectLogs(date1, date2, vID)
            For Each mylog As LogBook In logs
                Dim item As New ListViewItem(mylog.companycar.VehicleReg)
                item.SubItems.Add(mylog.Billoflading)
                item.SubItems.Add(mylog.LogDate)
                item.SubItems.Add(mylog.Customer.name)
                item.SubItems.Add(mylog.Destinationlocation.destinationName)
                item.SubItems.Add(mylog.LogDetails)
                item.SubItems.Add(mylog.LogID)
                item.SubItems.Add(mylog.Customer.name + " [ " + mylog.Customer.clientnumber + " ]")
                item.SubItems.Add(mylog.Customer.clientid)
                item.SubItems.Add(mylog.Internalvehicle)
                item.SubItems.Add(mylog.companycar.VehicleReg + " | " + mylog.companycar.description)
                item.SubItems.Add(mylog.myemployee.Name)
                item.SubItems.Add(mylog.LogStatus)
                item.SubItems.Add(mylog.DeliveryNote)
                item.SubItems.Add(mylog.Rate)
                item.SubItems.Add(mylog.Startlocation.destinationName)
                item.SubItems.Add(mylog.companycar.vehicleid)
                item.SubItems.Add(mylog.logactivity.logactivityname)
                item.SubItems.Add(mylog.Yard.name)
                item.SubItems.Add(mylog.PackageDescription)
                item.SubItems.Add(mylog.Qty)
                item.SubItems.Add(mylog.Amount)
                item.SubItems.Add(mylog.Tonnage)
                item.SubItems.Add(mylog.myemployee.employeeid)
                item.SubItems.Add(mylog.Oceanmaster.oceanmasterid)
                item.SubItems.Add(mylog.Oceanmaster.JobType)

                lvResults.Items.Add(item)
            Next
            btnExit.Text = "E&xit"
            lvResults.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected row into the entry controls by sub-item index, relying on the order
    ''' built in Search and loadAll. With no selection, SelectedItems(0) throws and the catch
    ''' ignores it. CInt on an empty or non-numeric quantity or id throws midway, so controls after
    ''' that point keep their previous values.
    ''' </summary>
    Private Sub lvResult_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Try
            Dim mLog As ListViewItem = lvResults.SelectedItems(0)
            Cboactivity.Text = mLog.SubItems(17).Text
            dtplogdate.Value = CDate(mLog.SubItems(2).Text)
            CboOrigin.Text = mLog.SubItems(15).Text
            Cbodestination.Text = mLog.SubItems(4).Text
            txtBilloflading.Text = mLog.SubItems(1).Text
            txtdetails.Text = mLog.SubItems(5).Text
            ' lgid keeps the log id that UpdateInfo later passes to the LogBook constructor to
            ' edit this record.
            lgid = mLog.SubItems(6).Text
            cboVehicle.Text = mLog.Text
            cboCustomers.Text = mLog.SubItems(7).Text
            clientID = mLog.SubItems(8).Text
            cboLogStatus.Text = mLog.SubItems(12).Text
            carID = mLog.SubItems(16).Text
            txtDelNotes.Text = mLog.SubItems(13).Text

            cboYard.Text = mLog.SubItems(18).Text
            txtDelNotes.Text = mLog.SubItems(13).Text
            txtPackageDescription.Text = mLog.SubItems(19).Text
            nudQty.Value = CInt(mLog.SubItems(20).Text)
            txtAmount.Text = mLog.SubItems(21).Text
            txtTonnage.Text = mLog.SubItems(22).Text
            driverID = CInt(mLog.SubItems(23).Text)
            MasterID = CInt(mLog.SubItems(24).Text)
            txtRate.Text = mLog.SubItems(14).Text
            ' Any job type other than these three literals leaves the radio buttons as they were.
            If mLog.SubItems(25).Text = "AIR WAYBILL" Then
                rbAir.Checked = True
            ElseIf mLog.SubItems(25).Text = "WAYBILL" Then
                rbRoad.Checked = True
            ElseIf mLog.SubItems(25).Text = "FULL CONTAINER" Then
                rbSea.Checked = True
            End If

            If clientID > 0 Then
                btnWaybill.Enabled = True
            Else
                btnWaybill.Enabled = False
            End If

            If Cboactivity.Text.ToLower.Contains("booking") Then
                btnContainers.Enabled = True
            End If
            mLog = Nothing
            btnContainers.Enabled = True
            lvResults.Enabled = True
            ' Puts the form into Edit mode with the panel still locked until Edit is clicked. It
            ' resets expenseID and saleID, then loads bookings for the selected log.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
            expenseID = 0
            saleID = 0
            btnDelete.Enabled = True
            pnlmain.Enabled = False
            loadBookings()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The same destination list goes into the origin, destination and location combos.
    ''' </summary>
    Private Sub loadPnlmaincombos()
        'loadcombos
        ldcombos.loadactivity(Cboactivity)
        ldcombos.loadCardestinations(CboOrigin)
        ldcombos.loadCardestinations(Cbodestination)
        ldcombos.loadCardestinations(cboLocation)
    End Sub

    Private Sub loadcombos()
        loadPnlmaincombos()
    End Sub

#End Region

#Region "Save Add Edit "

    ''' <summary>
    ''' Resets the inputs to defaults: quantity 1, log date today, yardID 0. clientID, carID,
    ''' driverID, lgid and jbType are not touched, so they keep the values from the last clicked
    ''' row.
    ''' </summary>
    Private Sub cleaner()
        txtBilloflading.Text = "" : txtdetails.Text = "" : txtDelNotes.Text = ""
        txtPackageDescription.Text = "" : nudQty.Value = 1 : txtAmount.Text = ""
        txtTonnage.Text = "" : txtRate.Text = "" : yardID = 0 : Cbodestination.Text = ""
        CboOrigin.Text = "" : dtplogdate.Value = Now.Date
    End Sub

    ''' <summary>
    ''' Dispatches on the exact caption text, ampersand included, so captions set elsewhere must
    ''' match these literals. First click of Add unlocks the panel and becomes Save; clicking Save
    ''' calls SaveInfo.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If btnAdd.Text = "&Add" Then : pnlmain.Enabled = True
            btnAdd.Text = "&Save" : btnExit.Text = "&Cancel" : lvResults.Enabled = False
            cleaner() : lblsaveresults.Text = ""
        ElseIf btnAdd.Text = "&Edit" Then : pnlmain.Enabled = True
            btnAdd.Text = "&Update" : txtBilloflading.Focus()
            btnExit.Text = "&Cancel" : lvResults.Enabled = False
        ElseIf btnAdd.Text = "&Update" Then
            UpdateInfo()
        ElseIf btnAdd.Text = "&Save" Then
            SaveInfo() : btnDelete.Enabled = False : btnContainers.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Flags only the first empty required field and focuses it. If activity is empty, the origin
    ''' check is not reached and its old error stays shown.
    ''' </summary>
    Sub myerrors()
        If Cboactivity.Text = "" Then : ErrPro.SetError(Cboactivity, "Please select activity")
            Cboactivity.Focus() : Exit Sub
        End If
        ErrPro.SetError(Cboactivity, "")
        If CboOrigin.Text = "" Then : ErrPro.SetError(CboOrigin, "Please select location")
            CboOrigin.Focus() : Exit Sub
        End If
        ErrPro.SetError(CboOrigin, "")
    End Sub

    Sub SaveInfo()
        ' Exit Sub inside myerrors only leaves myerrors, so the required fields are checked again
        ' here and the save stops when activity or origin is empty.
        myerrors()
        If Cboactivity.Text = "" Or CboOrigin.Text = "" Then Exit Sub

        ' A new log needs both a reference number and a selected client. clientID 0 means no
        ' client.
        If txtBilloflading.Text = "" Or clientID = 0 Then
            MsgBox("Please enter a reference number / Select Client")
            Exit Sub
        End If
        ' jbType must be set. The user then confirms the shipment type, and answering No cancels
        ' without saving.
        If jbType = "" Then
            MsgBox("Please select Type of Transport")
            Exit Sub
        Else
            If MsgBox("THIS IS A/AN " + jbType + " SHIPMENT", vbQuestion + vbYesNo) = vbNo Then Exit Sub
        End If
        Try
            ' Id 0 marks a new record. An empty rate becomes 1, and empty amount and tonnage
            ' become 0. The OceanMaster is built with id 0, status "Expected" and jbType as its
            ' job type.
            Dim mLog As New LogBook(0, New employee(driverID), New logcompanyvehicle(carID), dtplogdate.Value, New logactivity(activityID), Nothing, New destination(OriginID), New destination(destID),
                                    New [User](myuserid), txtdetails.Text.ToUpper, txtBilloflading.Text, New client(clientID), internalveh, cboLogStatus.Text, IIf(txtRate.Text = "", 1, txtRate.Text),
                                    txtDelNotes.Text, False, New yard(yardID), 0, IIf(txtAmount.Text = "", 0, txtAmount.Text), IIf(txtTonnage.Text = "", 0, txtTonnage.Text), txtPackageDescription.Text, nudQty.Value,
                                    New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing,
                                                    Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", jbType, "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7))
            ' AddLogClient returns the new log id; 0 is treated as a failed save.
            lgid = mLog.AddLogClient()
            If lgid <> 0 Then

                If grpBooking.Visible = True Then
                    ' The booking runs from the log date for nudNoOfDays days. For example, a log
                    ' on day 10 with 3 days ends on day 13.
                    Dim mBooking As New booking(0, New LogBook(lgid), nudNumberBooked.Value, nudNumberReceived.Value, Nothing,
                                                dtplogdate.Value.Date, DateAdd(DateInterval.Day, nudNoOfDays.Value, dtplogdate.Value.Date))
                    mBooking.addbooking()
                End If
                lblsaveresults.Text = "Save Successful" : btnAdd.Text = "&Add"
                btnAdd.Enabled = True : btnExit.Text = "E&xit"
                pnlmain.Enabled = False
                If clientID > 0 Then : btnWaybill.Enabled = True
                Else : btnWaybill.Enabled = False
                End If
                ' Reloads the list over the From/To range with no vehicle filter, then clears the
                ' inputs. loadAll also restores the Exit caption.
                loadAll(dtpFrom.Value.Date, dtpTo.Value.Date) : cleaner()
                lvResults.Enabled = True
            Else
                lblsaveresults.Text = "Save Unsuccessful"
            End If
            ' The timer starts after success or failure, so the status label clears on the next
            ' tick.
            worker.Start()
        Catch ex As Exception
            lblsaveresults.Text = "Save Unsuccessful" : worker.Start()
        End Try

    End Sub

    ''' <summary>
    ''' Edits the record identified by lgid from the last clicked row. Unlike SaveInfo, it does not
    ''' require a client or a transport type and asks for no confirmation. It also passes the yard
    ''' name along with yardID.
    ''' </summary>
    Sub UpdateInfo()
        If txtBilloflading.Text = "" Then
            MsgBox("Enter Reference No")
            Exit Sub
        Else
            myerrors()
            If Cboactivity.Text = "" Or CboOrigin.Text = "" Then Exit Sub
            Try
                Dim mLog As New LogBook(lgid, New employee(driverID), New logcompanyvehicle(carID), dtplogdate.Value, New logactivity(activityID), Nothing, New destination(OriginID), New destination(destID),
                                        New [User](myuserid), txtdetails.Text.ToUpper, txtBilloflading.Text, New client(clientID), internalveh, cboLogStatus.Text, IIf(txtRate.Text = "", 1, txtRate.Text),
                                        txtDelNotes.Text, False, New yard(yardID, cboYard.Text), 0, IIf(txtAmount.Text = "", 0, txtAmount.Text), IIf(txtTonnage.Text = "", 0, txtTonnage.Text), txtPackageDescription.Text, nudQty.Value,
                                        New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing,
                                                        Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", jbType, "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7))

                ' EditLog returning False, or any exception, shows "Update Unsuccessful" and
                ' leaves the form in Update mode so the user can retry or cancel.
                If mLog.EditLog() Then
                    If grpBooking.Visible = True Then
                        Dim mBooking As New booking(0, New LogBook(lgid), nudNumberBooked.Value, nudNumberReceived.Value, Nothing,
                                                   dtplogdate.Value.Date, DateAdd(DateInterval.Day, nudNoOfDays.Value, dtplogdate.Value.Date))
                        mBooking.editbooking()
                    End If

                    lblsaveresults.Text = "Update Successful" : btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit" : pnlmain.Enabled = False : lvResults.Enabled = True
                    ' Waybill and container buttons follow whether a client is set, the same rule
                    ' the click handler uses for the waybill button.
                    If clientID > 0 Then
                        btnWaybill.Enabled = True : btnContainers.Enabled = True
                    Else
                        btnWaybill.Enabled = False : btnContainers.Enabled = False
                    End If

                Else
                    lblsaveresults.Text = "Update Unsuccessful" : worker.Start()
                End If
                worker.Start()
            Catch ex As Exception
                lblsaveresults.Text = "Update Unsuccessful" : worker.Start()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Clears both status labels and stops itself, so each Start gives exactly one clearing tick.
    ''' </summary>
    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblsaveresults.Text = "" : lblresults.Text = "" : worker.Stop()
    End Sub


    ''' <summary>
    ''' Writes the vehicle identified by carID back with its location set to vehLocID, through
    ''' EditCompanyCar.
    ''' </summary>
    Private Sub changeVehLocation()
        Dim myVeh As New logcompanyvehicle(carID)
        myVeh.Location = New destination(vehLocID)
        myVeh.vehicleid = carID : myVeh.EditCompanyCar()
    End Sub


    Private Sub CboDestination_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles Cbodestination.SelectionChangeCommitted

    End Sub

    ''' <summary>
    ''' The button closes the form only when its caption is "E&amp;xit". Under "&amp;Cancel" it
    ''' discards the inputs and returns to Add mode with the list usable and delete disabled.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        If btnExit.Text() = "E&xit" Then
            Me.Close()
        Else
            cleaner() : pnlmain.Enabled = False : btnAdd.Text = "&Add" : btnExit.Text = "E&xit"
            lvResults.Enabled = True : btnAdd.Enabled = True : btnDelete.Enabled = False
        End If
    End Sub


#End Region

End Class
