' Runs the permit (MDA) and shipping-line booking tabs of the export container form. Each save
' builds an exportpermit or booking from the input controls, passes it to that object's own add or
' edit call, and then reloads the matching list view. Form-level IDs such as permitNameID,
' ImportPermitID, NorrarixID and BookID carry the current selection between the event handlers and
' the save routines, and the cleaner routines set them back to 0. The Add and Exit buttons switch
' on their caption text, so the save, update and cancel paths depend on the captions that these
' routines set. After a booking is stored, the selected and checked terminal rows are linked to
' its BookID before the terminal list is reloaded.
Imports Stimulsoft.Report
Imports LansaVex
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports BrightIdeasSoftware
Imports Spire.Barcode

Partial Public Class UIExportContainerDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates a new permit record from the MDA panel. permitNameID and NorrarixID are read from
    ''' form fields rather than from the controls, so the combo handlers and the loaded shipment
    ''' must have set them first.
    ''' </summary>
    Private Sub saveMDAInfo()
        Try
            Dim objPermit = New exportpermit()

            objPermit.Permit = New permit(permitNameID)
            objPermit.DateApplied = dtpDateApplied.Value
            objPermit.permitDescription = txtPermitDetails.Text
            objPermit.PermitStatus = cboPermitStatus.Text
            ' Only APPROVED keeps the date from the picker. Every other status stores the fixed
            ' date 01-01-2001. This matches cboPermitStatus_SelectionChangeCommitted, which
            ' enables pnlPermit only for APPROVED.
            If cboPermitStatus.Text = "APPROVED" Then
                objPermit.permitDate = dtpPermitDate.Value.Date
                objPermit.permitNumber = txtPermitNo.Text
            Else
                objPermit.permitDate = "01-01-2001"
                objPermit.permitNumber = txtPermitNo.Text
            End If
            objPermit.ImportShipment = New norrarix(NorrarixID)
            objPermit.Remarks = txtPermitRemarks.Text
            objPermit.Agency = New shippingagent
            objPermit.user = New User(ModMain.myuserid)
            objPermit.DeclarationNumber = txtDeclarationNo.Text
            ' On success, lvPermits is reloaded so the new row appears. On failure, the result is
            ' only reported and ImportPermitID is cleared.
            If objPermit.addImportPermit() Then
                lblResults.Text = "Save Successful"
                Call loadShipmentPermits()

            Else
                lblResults.Text = "Save Unsuccessful"
                ImportPermitID = 0
            End If
            ' The panel is reset after either outcome. The buttons go back to the captions that
            ' btnExitMDA_Click and the Add button switch on.
            worker.Start()
            cleanerMDA()
            pnlMDA.Enabled = False
            btnAddMDA.Text = "&Add"
            btnExitMDA.Text = "E&xit"
            lvPermits.Enabled = True
            btnDeleteMDA.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Unsuccessful")
        End Try

    End Sub
    ''' <summary>
    ''' Uses the same field mapping as saveMDAInfo but edits an existing record. Here the permit
    ''' date is always taken from the picker, whatever the status.
    ''' </summary>
    Private Sub UpdateMDAInfo()
        Try
            Dim objPermit = New exportpermit()

            objPermit.permitNumber = txtPermitNo.Text
            objPermit.Permit = New permit(permitNameID)
            objPermit.DateApplied = dtpDateApplied.Value
            objPermit.permitDescription = txtPermitDetails.Text
            objPermit.PermitStatus = cboPermitStatus.Text

            objPermit.permitDate = dtpPermitDate.Value.Date
            objPermit.PermitStatus = cboPermitStatus.Text
            objPermit.ImportShipment = New norrarix(NorrarixID)
            objPermit.Remarks = txtPermitRemarks.Text
            objPermit.Agency = New shippingagent
            objPermit.user = New User(ModMain.myuserid)
            objPermit.DeclarationNumber = txtDeclarationNo.Text
            ' ImportPermitID is the only link to the stored row. cleanerMDA sets it back to 0
            ' after this call.
            objPermit.exportPermitID = ImportPermitID

            If objPermit.EditImportPermit() Then
                lblResults.Text = "Save Successful"
                Call loadShipmentPermits()

            Else
                lblResults.Text = "Save Unsuccessful"
                ImportPermitID = 0
            End If
            worker.Start()
            cleanerMDA()
            pnlMDA.Enabled = False
            btnAddMDA.Text = "&Add"
            btnExitMDA.Text = "E&xit"
            lvPermits.Enabled = True
            btnDeleteMDA.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Unsuccessful")
        End Try


    End Sub
    Private Sub loadShipmentPermits()

        ' The client is built with ID 0 and only the form's client name. The result is kept in
        ' arrMDA, and SetObjects replaces the rows in lvPermits.
        Dim objPermits = New exportpermit(pShipment:=New norrarix(NorrarixID, New client(0, clientname)))
        arrMDA = objPermits.SelectImportPermitByHouseID

        lvPermits.SetObjects(arrMDA)


    End Sub
    ''' <summary>
    ''' Clears the inputs, zeroes both permit IDs and refills the permit names, so the next Add
    ''' starts blank. Both date pickers return to today, which keeps the permit date no earlier than
    ''' the applied date.
    ''' </summary>
    Private Sub cleanerMDA()
        txtPermitNo.Text = ""
        txtPermitDetails.Text = ""
        txtPermitRemarks.Text = ""
        dtpDateApplied.Value = Now.Date
        dtpPermitDate.Value = Now.Date
        ImportPermitID = 0
        permitNameID = 0
        loadPermitNames()
        btnAddMDA.Text = "&Add"
        txtDeclarationNo.Text = ""

    End Sub
    ''' <summary>
    ''' Also sets NorrarixID to 0. The permit save and load routines read this field, so they use 0
    ''' until it is set again.
    ''' </summary>
    Private Sub cleanerTerminal()


        cboTerminalContainerStatus.Text = ""
        chkbxGateOpened.Checked = False
        chkbxTerminalChargesPaid.Checked = False
        chkbxEvacuatedToShipside.Checked = False
        txtTerminalContainerRemarks.Text = ""
        NorrarixID = 0
        cboPayments.Text = ""
    End Sub

    Private Sub cboPermitName_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboPermitName.SelectedIndexChanged
        Try
            ' SelectedItem can be Nothing while the combo is being refilled. The empty Catch then
            ' ignores the failed cast and leaves permitNameID unchanged.
            permitNameID = DirectCast(cboPermitName.SelectedItem, permit).permitid

        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboPermitName_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboPermitName.SelectionChangeCommitted
        ' Fires only when the user commits a pick. The chosen permit's stored details overwrite
        ' the details box as well as setting the ID.
        permitNameID = DirectCast(cboPermitName.SelectedItem, permit).permitid
        txtPermitDetails.Text = DirectCast(cboPermitName.SelectedItem, permit).PermitDetails

    End Sub

    Private Sub btnAddMDACompany_Click(sender As System.Object, e As System.EventArgs) Handles btnAddMDAPermit.Click
        ' When the modal dialog closes, both the permit names and the MDA list are reloaded so
        ' that anything added in the dialog is offered.
        UIAddMDAPermitName.ShowDialog()
        Call loadPermitNames()
        Call loadMDAs()

    End Sub

    Private Sub btnExitMDA_Click(sender As System.Object, e As System.EventArgs) Handles btnExitMDA.Click
        ' The caption decides the action. "E&xit" closes the form, and any other caption discards
        ' the entry and restores the idle state in the same way the save routines do.
        Select Case btnExitMDA.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleanerMDA()
                pnlMDA.Enabled = False
                btnAddMDA.Text = "&Add"
                btnExitMDA.Text = "E&xit"
                lvPermits.Enabled = True
                btnDeleteMDA.Enabled = False

        End Select

    End Sub

    Private Sub cboPermitMDA_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboPermitMDA.SelectedIndexChanged
        Try
            ' Stores the chosen agent's ID in mdaID and refills the permit names for it. An empty
            ' selection throws, and the Catch ignores it, leaving both unchanged.
            mdaID = DirectCast(cboPermitMDA.SelectedItem, shippingagent).shippingagentid
            Call loadPermitNames()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboPermitStatus_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboPermitStatus.SelectedIndexChanged

    End Sub

    Private Sub cboPermitStatus_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboPermitStatus.SelectionChangeCommitted
        If cboPermitStatus.Text = "APPROVED" Then
            pnlPermit.Enabled = True
        Else
            pnlPermit.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' Counts calendar days inclusive of both ends, then subtracts the Sunday boundaries and the
    ''' Saturday boundaries crossed. Example: Monday 1st to Monday 8th gives 8 - 1 - 1 = 6. On an
    ''' exception the function returns 0.
    ''' </summary>
    Public Function getWorkingDaysBetween(ByVal startDate As Date, ByVal endDate As Date) As Integer
        Try
            ' Inclusive span: when the start and end dates are the same, this gives 1.
            Dim days As Integer = DateDiff(DateInterval.Day, startDate, endDate) + 1
            Dim weekends As Integer
            Dim daysMinusWeekends As Integer
            Dim daysMinusDoubleCountedSundays As Integer
            'gets the number of Sundays between the dates
            weekends = DateDiff(DateInterval.WeekOfYear, startDate, endDate, FirstDayOfWeek.Sunday)
            ' With Saturday as the first day of the week, each week boundary crossed is one
            ' Saturday.
            daysMinusWeekends = DateDiff(DateInterval.WeekOfYear, startDate, endDate, FirstDayOfWeek.Saturday)

            ' Example: Friday 5th to Monday 8th gives days 4, one Sunday boundary and one Saturday
            ' boundary, so 4 - 1 - 1 = 2.
            daysMinusDoubleCountedSundays = days - weekends - daysMinusWeekends

            Return daysMinusDoubleCountedSundays

        Catch ex As Exception

        End Try

    End Function

    Private Sub dtpFrom_CloseUp(sender As System.Object, e As System.EventArgs) Handles dtpDateApplied.CloseUp
        Try
            ' When the applied date is moved past the permit date, the permit date is pushed
            ' forward to match. dtpPermitDate_CloseUp handles the reverse case.
            If dtpDateApplied.Value > dtpPermitDate.Value Then
                dtpPermitDate.Value = dtpDateApplied.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpPermitDate_CloseUp(sender As System.Object, e As System.EventArgs) Handles dtpPermitDate.CloseUp
        Try
            ' A permit date picked before the applied date is raised to it. For example, applied
            ' on the 10th with a permit date of the 8th becomes the 10th.
            If dtpPermitDate.Value < dtpDateApplied.Value Then
                dtpPermitDate.Value = dtpDateApplied.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lvPermits_FormatRow(sender As System.Object, e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvPermits.FormatRow
        Try
            Dim objPermitInfo As New exportpermit
            ' e.Model is the exportpermit bound to the row. QUERIED rows turn red, APPROVED rows
            ' turn green, and other statuses keep the default colour.
            objPermitInfo = e.Model
            If objPermitInfo.PermitStatus = "QUERIED" Then
                e.Item.ForeColor = Color.Red

            End If
            If objPermitInfo.PermitStatus = "APPROVED" Then
                e.Item.ForeColor = Color.Green
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub LoadClientBookings()

        Dim TotalAmount As Integer = 0
        Dim objBooking = New booking
        ' The list is cleared before the query, so an empty result leaves lvBookingResults empty.
        lvBookingResults.Items.Clear()
        objBooking.bookingid = BookID
        _ar = objBooking.SelectLoadingBookingByBookingID
        Try
            ' fillMainList runs only when rows came back. A Nothing result throws on Count, and
            ' the Catch ignores it.
            If _ar.Count > 0 Then
                fillMainList()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnAddShiplineBooking_Click(sender As System.Object, e As System.EventArgs) Handles btnAddShiplineBooking.Click
        ' Add and Edit open the panel, switch to Save or Update, lock the results list and turn
        ' Exit into Cancel. Pressing the button again performs the save or update, which sets the
        ' caption back to Add.
        Select Case btnAddShiplineBooking.Text
            Case "&Add"
                pnlBookingmain.Enabled = True
                btnAddShiplineBooking.Text = "&Save"
                txtBookingNo.Focus()
                btnExitShiplineBooking.Text = "&Cancel"
                lvBookingResults.Enabled = False
                lblBookingSaveResults.Text = ""
            Case "&Edit"
                pnlBookingmain.Enabled = True
                btnAddShiplineBooking.Text = "&Update"
                txtBookingNo.Focus()
                btnExitShiplineBooking.Text = "&Cancel"
                lvBookingResults.Enabled = False
                ' Only editing enables the yard dates group.
                grpYardDates.Enabled = True

            Case "&Update"
                Call updateBookingInfo()
            Case "&Save"
                Call saveBookingInfo()

        End Select

    End Sub
    Private Sub saveBookingInfo()
        Try
            ' A blank in any of the four fields stops the save before a booking is built. Only the
            ' visible text is checked, not the IDs read below.
            If txtBookingNo.Text = "" Or cboShippingline.Text = "" Or cboClient.Text = "" Or cboVessel.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            End If
            Dim objBooking = New booking
            objBooking.BookingNumber = txtBookingNo.Text
            objBooking.ShippingLine = New shippingline(shipLineID)
            objBooking.Vessel = New vessel(ModMain.vesselID)
            objBooking.client = New client(clID)
            objBooking.logBook = New LogBook(LogID)
            objBooking.Mainclient = New client(ClientID)
            objBooking.BookingStatus = cboStatus.Text
            objBooking.BookingDetails = txtDetails.Text
            objBooking.bookingDate = dtpDateBooked.Value.Date
            objBooking.Destination = New port(destinationID)
            objBooking.BookingCutOffDate = dtpBookingCutOff.Value.Date
            objBooking.ETD = dtpETD.Value.Date
            objBooking.GateOpenDate = dtpGateOpen.Value.Date
            objBooking.GateCloseDate = dtpGateClose.Value.Date
            ' addLoadingBooking returns the stored booking or Nothing. The returned bookingid
            ' becomes BookID, which the container links below are written against.
            objBooking = objBooking.addLoadingBooking
            If objBooking IsNot Nothing Then
                lblBookingSaveResults.Text = "Save Successful"
                BookID = objBooking.bookingid
                lblCompanyCode.Text = objBooking.BookingCode
                Dim linked As Boolean = True
                ' Selected rows and checked rows are linked in two separate passes. A row that is
                ' both selected and checked goes through both passes.
                If (lvTerminal.SelectedItems.Count > 0) Then
                    linked = addBookedContainerDetails()

                End If

                ' A partial link is reported instead of "Save Successful".
                If (lvTerminal.CheckedItems.Count > 0) Then
                    ' The checked pass is called first so that it still runs when the selected
                    ' pass failed. AndAlso then keeps linked False if either pass failed.
                    linked = addBookedContainerDetailsChecked() AndAlso linked

                End If
                If Not linked Then lblBookingSaveResults.Text = "Save Successful, but some containers were not linked"
                Call loadTerminalShipment()
            Else
                lblBookingSaveResults.Text = "Save Unsuccessful"
                BookID = 0
            End If
            ' The reset runs after either outcome. A failed save has already set BookID to 0.
            worker.Start()
            BookingCleaner()
            pnlBookingmain.Enabled = False
            btnAddShiplineBooking.Text = "&Add"
            btnExitShiplineBooking.Text = "E&xit"
            lvBookingResults.Enabled = True
            btnDeleteBooking.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Unsuccessful")
        End Try

    End Sub

    ''' <summary>
    ''' Links each selected row's container to BookID, reached through
    ''' norrarix.oceanmaster.ShipmentContainer. It returns False at the first failure, leaving later
    ''' rows unlinked and earlier links in place. An empty selection returns True.
    ''' </summary>
    Private Function addBookedContainerDetails() As Boolean
        ' One yardContainer is reused, and only its Container is replaced for each row.
        Dim objTerminalContainer = New yardContainer
        For Each objbook As package In lvTerminal.SelectedObjects
            Dim added As package = objbook
            objTerminalContainer.Container = New shipmentcontainer(objbook.norrarix.oceanmaster.ShipmentContainer.shipmentcontainerid)

            If objTerminalContainer.addBookedContainerDetails(BookID) Then


            Else
                Return False

            End If

        Next

        Return True
    End Function
    ''' <summary>
    ''' Does the same over the checked rows, with the same stop-at-first-failure result.
    ''' </summary>
    Private Function addBookedContainerDetailsChecked() As Boolean
        Dim objTerminalContainer = New yardContainer
        For Each objbook As package In lvTerminal.CheckedObjects
            Dim added As package = objbook
            objTerminalContainer.Container = New shipmentcontainer(objbook.norrarix.oceanmaster.ShipmentContainer.shipmentcontainerid)

            If objTerminalContainer.addBookedContainerDetails(BookID) Then


            Else
                Return False

            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Mirrors saveBookingInfo for the booking in BookID. It has no Try, so exceptions from the
    ''' edit or the container links reach btnAddShiplineBooking_Click.
    ''' </summary>
    Private Sub updateBookingInfo()
        If txtBookingNo.Text = "" Or cboShippingline.Text = "" Or cboClient.Text = "" Or cboVessel.Text = "" Then
            MessageBox.Show("Please enter value", "Value Required")
            Exit Sub
        End If
        Dim objBooking = New booking
        objBooking.bookingid = BookID
        objBooking.BookingNumber = txtBookingNo.Text
        objBooking.ShippingLine = New shippingline(shipLineID)
        objBooking.Vessel = New vessel(ModMain.vesselID)
        objBooking.client = New client(clID)
        objBooking.Mainclient = New client(ClientID)
        objBooking.BookingStatus = cboStatus.Text
        objBooking.BookingDetails = txtDetails.Text
        objBooking.logBook = New LogBook(LogID)
        objBooking.Destination = New port(destinationID)
        objBooking.bookingDate = dtpDateBooked.Value.Date
        objBooking.BookingCutOffDate = dtpBookingCutOff.Value.Date
        objBooking.ETD = dtpETD.Value.Date
        objBooking.GateOpenDate = dtpGateOpen.Value.Date
        objBooking.GateCloseDate = dtpGateClose.Value.Date
        ' EditLoadingBooking returns only a flag, so BookID and lblCompanyCode keep their current
        ' values while the links below use BookID.
        If objBooking.EditLoadingBooking Then
            lblBookingSaveResults.Text = "Update Successful"
            Dim linked As Boolean = True
            If (lvTerminal.SelectedItems.Count > 0) Then
                linked = addBookedContainerDetails()

            End If

            If (lvTerminal.CheckedItems.Count > 0) Then
                ' The checked pass runs before AndAlso combines the results, in the same order as
                ' in saveBookingInfo.
                linked = addBookedContainerDetailsChecked() AndAlso linked

            End If
            If Not linked Then lblBookingSaveResults.Text = "Update Successful, but some containers were not linked"
            Call loadTerminalShipment()
        Else
            ' A failed update still resets the panel, but unlike a failed save it does not clear
            ' BookID here.
            lblBookingSaveResults.Text = "Update Unsuccessful"

        End If
        lvBookingResults.Enabled = True
        worker.Start()
        BookingCleaner()
        pnlBookingmain.Enabled = False
        btnAddShiplineBooking.Text = "&Add"
        btnExitShiplineBooking.Text = "E&xit"
        btnDeleteBooking.Enabled = False

    End Sub
    ''' <summary>
    ''' Loads the booking for BookID through selectbookingbyID. Unlike LoadClientBookings, it calls
    ''' fillMainList without checking whether anything came back.
    ''' </summary>
    Private Sub loadBookingByID()


        Dim TotalAmount As Integer = 0
        Dim objBooking = New booking(BookID)
        lvBookingResults.Items.Clear()

        _ar = objBooking.selectbookingbyID

        fillMainList()

    End Sub
End Class
