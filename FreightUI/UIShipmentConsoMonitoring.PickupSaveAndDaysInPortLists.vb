' Collects the pickup inputs of the shipment-consolidation monitoring form into a
' trackingconsolidation record, inserts or edits it, and reports the outcome in
' lblPickupSaveResults. Unchecked flags are stored with the date 01-01-2001 rather than a picker
' value, and the cleaner and cancel routines reset some inputs for the next entry. Other handlers
' reload lists: a bill of lading chosen in UICurrentShipment or typed into txtBL drives
' LoadAllListsByHouseBL. LoadAllListsByDaysInPort loads the tab currently selected in
' krNavShipment for the month picked in dtpETAMonth. Several handlers swallow exceptions, so a
' failed load shows no message.
Imports System.Data.SqlClient
Imports FreightUI.MailServer
Imports LansaVex.cleanData
Imports LansaVex.common
Imports FreightUI.ModMain
Imports LansaVex
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class UIShipmentConsoMonitoring
    Inherits System.Windows.Forms.Form

#Region "Group age"

    ''' <summary>
    ''' Builds a pickup record from the form and inserts it. On an exception nothing is saved, the
    ''' result label and a message report the failure, and the inputs are not cleared.
    ''' </summary>
    Private Sub Pickupsaveinfo()
        Try
            Dim myHseShip As New trackingconsolidation
            ' The norrarix ties the record to NorrarixID_PickUp and to an OceanMaster holding the
            ' ETA with its time of day cut off by .Date; Pickupupdateinfo passes the full value
            ' instead.
            Dim myHseItem As New norrarix(NorrarixID_PickUp, Nothing, "", New OceanMaster(0, dtpPickupETA.Value.Date))

            ' The test reads FHSEmployeeID, but the employee is built from pickUpEmployeeID; a
            ' zero FHSEmployeeID gives an employee made with the parameterless constructor.
            If FHSEmployeeID = 0 Then
                myHseShip.Employee = New employee
            Else
                myHseShip.Employee = New employee(pickUpEmployeeID)
            End If

            myHseShip.DateUpdated = Now.Date
            myHseShip.norrarix = myHseItem

            If chkbxDocsReceived.Checked Then
                myHseShip.DocsReceived = True
                myHseShip.DateDocsReceived = dtpDatePickupDocReceived.Value.Date

            Else
                myHseShip.DocsReceived = False
                ' 01-01-2001 marks "no date" on every unchecked flag below; day and month are both
                ' 1, so CDate gives the first of January 2001 whatever the culture's day/month
                ' order.
                myHseShip.DateDocsReceived = CDate("01-01-2001")
            End If

            If chkbxPickupChargesPaid.Checked Then
                myHseShip.AdminChargesPaid = True
            Else
                myHseShip.AdminChargesPaid = False
            End If
            myHseShip.TrackingStatus = cboPickupStatus.Text
            myHseShip.ShippingRemarks = txtPickUpRemarks.Text
            ' AddConsoTrackingStatus runs once TrackingStatus and ShippingRemarks are set; the
            ' fields assigned below are not yet on the object when it runs.
            myHseShip.AddConsoTrackingStatus()

            If chkbxPickupManifestSent.Checked Then
                myHseShip.ManifestSent = True
                ' Saving also changes the form: the manifest picker is enabled or disabled to
                ' match the box, and the DO release picker below follows the same rule.
                dtpDateManifestSent.Enabled = True
                myHseShip.DateManifestSent = dtpDateManifestSent.Value.Date
            Else
                myHseShip.ManifestSent = False
                dtpDateManifestSent.Enabled = False
                myHseShip.DateManifestSent = CDate("01-01-2001")
            End If

            If chkbxPickupDORelease.Checked Then
                myHseShip.InternalDORelease = True
                dtpPickUpIntDelOrder.Enabled = True
                ' The release date is the value of dtpPickUpIntDelOrder.
                myHseShip.InternalDOReleaseDate = dtpPickUpIntDelOrder.Value.Date
            Else
                myHseShip.InternalDORelease = False
                dtpPickUpIntDelOrder.Enabled = False
                myHseShip.InternalDOReleaseDate = CDate("01-01-2001")
            End If

            myHseShip.User = New User(ModMain.myuserid)

            If chkbxPickUpCompanyClearing.Checked Then
                myHseShip.ClearingByCompany = True
            Else
                myHseShip.ClearingByCompany = False
            End If

            If chkbxPickUpQuotationSent.Checked Then
                myHseShip.Quotation = True
            Else
                myHseShip.Quotation = False
            End If

            ' An empty box becomes 0; other text is converted on assignment, so text that cannot
            ' be converted throws into the Catch and shows "Not saved", after
            ' AddConsoTrackingStatus has already run but before addPickupShipment is called.
            myHseShip.Freight = If(txtPickUpFreightAmount.Text = "", 0, txtPickUpFreightAmount.Text)
            myHseShip.HandlingCharges = If(txtPickUpHandlingCharges.Text = "", 0, txtPickUpHandlingCharges.Text)
            myHseShip.FreightCurrency = New freightcurrency(CurrIDPickUp)

            myHseShip.User = New User(ModMain.myuserid)

            myHseShip.PickUpLocation = txtPickUpLocation.Text
            If chkbxDropConfirmed.Checked Then
                myHseShip.DropConfirmed = True
            Else
                myHseShip.DropConfirmed = False
            End If

            myHseShip.PickUpType = cboPickUpType.Text
            If chkbxPickup.Checked Then
                myHseShip.CargoPicked = True
                dtpPickupDate.Enabled = True
                myHseShip.PickUpDate = dtpPickupDate.Value.Date
            Else
                myHseShip.CargoPicked = False
                myHseShip.PickUpDate = CDate("01-01-2001")
            End If

            If chkbxPickUpBooked.Checked Then
                myHseShip.Booked = True
                dtpDateBooked.Enabled = True
                myHseShip.BookingDate = dtpDateBooked.Value.Date
            Else
                myHseShip.Booked = False
                ' Unlike the other flags, an unchecked Booked box also writes the placeholder into
                ' dtpDateBooked itself, not only into the record.
                dtpDateBooked.Value = CDate("01-01-2001")
                myHseShip.BookingDate = CDate("01-01-2001")
            End If
            myHseShip.BookingReference = txtBookingNo.Text


            myHseShip.ETD = dtpPickupETD.Value.Date

            ' Only the return value decides the label text. A False result still goes on to start
            ' the timer, but only a successful save clears the inputs.
            If myHseShip.addPickupShipment Then
                lblPickupSaveResults.Text = "Save successful"
                ' Pickupcleaner runs only on success, so after a failed insert the inputs stay
                ' filled in for another attempt.
                Pickupcleaner()
            Else
                lblPickupSaveResults.Text = "Not saved"
            End If

            worker.Start()
        Catch ex As Exception
            lblPickupSaveResults.Text = "Not saved"
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets only the listed controls; status, remarks, amounts, booking, pickup, DO release and
    ''' quotation boxes keep their values for the next entry. If chkbxPickUpCompanyClearing was
    ''' checked, unchecking it raises its CheckedChanged handler, which disables dtpDateBooked and
    ''' sets it to 01-01-2001.
    ''' </summary>
    Private Sub Pickupcleaner()
        dtpPickupETD.Value = Now.Date
        dtpDatePickupDocReceived.Value = Now.Date
        txtPickUpLocation.Text = ""
        chkbxPickupChargesPaid.Checked = False
        chkbxDocsReceived.Checked = False
        chkbxDropConfirmed.Checked = False
        chkbxPickupManifestSent.Checked = False
        txtPickUpLocation.Text = ""
        txtBookingNo.Text = ""
        chkbxPickUpCompanyClearing.Checked = False

    End Sub

    Private Sub btnPickupCancel_Click(sender As Object, e As EventArgs) Handles btnPickupCancel.Click
        Pickupcleaner()
        ' These run after Pickupcleaner and override the dates it just set to today, so cancel
        ' leaves both pickers on the placeholder while a successful save leaves them on today.
        dtpDatePickupDocReceived.Value = CDate("01-01-2001")
        dtpPickupETD.Value = CDate("01-01-2001")
    End Sub

    ''' <summary>
    ''' Builds the same record as Pickupsaveinfo but calls editPickUP; on success it reloads the
    ''' pending pickup list instead of clearing the inputs, and the ETA passed to OceanMaster keeps
    ''' its time of day.
    ''' </summary>
    Private Sub Pickupupdateinfo()
        Try
            Dim myHseShip As New trackingconsolidation
            Dim myHseItem As New norrarix(NorrarixID_PickUp, Nothing, "", New OceanMaster(0, dtpPickupETA.Value))

            If FHSEmployeeID = 0 Then
                myHseShip.Employee = New employee
            Else
                myHseShip.Employee = New employee(pickUpEmployeeID)
            End If
            myHseShip.DateUpdated = Now.Date

            myHseShip.norrarix = myHseItem

            If chkbxDocsReceived.Checked Then
                myHseShip.DocsReceived = True
                myHseShip.DateDocsReceived = dtpDatePickupDocReceived.Value.Date

            Else
                myHseShip.DocsReceived = False
                myHseShip.DateDocsReceived = CDate("01-01-2001")
            End If

            If chkbxPickupChargesPaid.Checked Then
                myHseShip.AdminChargesPaid = True
            Else
                myHseShip.AdminChargesPaid = False
            End If
            myHseShip.TrackingStatus = cboPickupStatus.Text
            myHseShip.ShippingRemarks = txtPickUpRemarks.Text
            myHseShip.AddConsoTrackingStatus()

            If chkbxPickupManifestSent.Checked Then
                myHseShip.ManifestSent = True
                dtpDateManifestSent.Enabled = True
                myHseShip.DateManifestSent = dtpDateManifestSent.Value.Date
            Else
                myHseShip.ManifestSent = False
                dtpDateManifestSent.Enabled = False
                myHseShip.DateManifestSent = CDate("01-01-2001")
            End If

            If chkbxPickupDORelease.Checked Then
                myHseShip.InternalDORelease = True
                dtpPickUpIntDelOrder.Enabled = True
                myHseShip.InternalDOReleaseDate = dtpPickUpIntDelOrder.Value.Date
            Else
                myHseShip.InternalDORelease = False
                dtpPickUpIntDelOrder.Enabled = False
                myHseShip.InternalDOReleaseDate = CDate("01-01-2001")
            End If

            If chkbxPickUpCompanyClearing.Checked Then
                myHseShip.ClearingByCompany = True
            Else
                myHseShip.ClearingByCompany = False
            End If

            If chkbxPickUpQuotationSent.Checked Then
                myHseShip.Quotation = True
            Else
                myHseShip.Quotation = False
            End If

            myHseShip.Freight = If(txtPickUpFreightAmount.Text = "", 0, txtPickUpFreightAmount.Text)
        myHseShip.HandlingCharges = If(txtPickUpHandlingCharges.Text = "", 0, txtPickUpHandlingCharges.Text)

        myHseShip.FreightCurrency = New freightcurrency(CurrIDPickUp)
            myHseShip.User = New User(ModMain.myuserid)

            myHseShip.PickUpLocation = txtPickUpLocation.Text
            If chkbxDropConfirmed.Checked Then
                myHseShip.DropConfirmed = True
            Else
                myHseShip.DropConfirmed = False
            End If

            myHseShip.PickUpType = cboPickUpType.Text
            If chkbxPickup.Checked Then
                myHseShip.CargoPicked = True
                dtpPickupDate.Enabled = True
                myHseShip.PickUpDate = dtpPickupDate.Value.Date
            Else
                myHseShip.CargoPicked = False
                myHseShip.PickUpDate = CDate("01-01-2001")
            End If

            If chkbxPickUpBooked.Checked Then
                myHseShip.Booked = True
                dtpDateBooked.Enabled = True
                myHseShip.BookingDate = dtpDateBooked.Value.Date
            Else
                myHseShip.Booked = False
                dtpDateBooked.Value = CDate("01-01-2001")
                myHseShip.BookingDate = CDate("01-01-2001")
            End If
            myHseShip.BookingReference = txtBookingNo.Text
            myHseShip.ETD = dtpPickupETD.Value.Date

            If myHseShip.editPickUP Then
                lblPickupSaveResults.Text = "Update successful"
                loadPickUpPendingShipment()
            Else
                lblPickupSaveResults.Text = "Not updated"
            End If
            ' Reached whether editPickUP returned True or False; an exception skips it, and only
            ' the Catch reports the failure.
            worker.Start()


        Catch ex As Exception
            lblPickupSaveResults.Text = "Not updated"
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub KryptonCheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxDropConfirmed.CheckedChanged

    End Sub

    Private Sub chkbxIssuesWithDelivery_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxDocsReceived.CheckedChanged

    End Sub

    Private Sub lvDeliveryPending_KeyUp(sender As Object, e As KeyEventArgs) Handles lvPickUpPending1.KeyUp

        ' KeyData includes modifier keys, so Shift+F5 or Ctrl+Up do not match these tests.
        If e.KeyData = Keys.F5 Then
            loadPickUpPendingShipment()
        End If

        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            ' This runs on KeyUp, after the list has already moved its selection, so the click
            ' handler sees the newly selected row.
            lvDeliveryPending_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Ties dtpDateBooked to chkbxPickUpCompanyClearing. Checking the box enables the picker and
    ''' puts today in it. Unchecking disables it and writes the 01-01-2001 placeholder, which
    ''' Pickupsaveinfo stores only when chkbxPickUpBooked is checked.
    ''' </summary>
    Private Sub chkbxPickupPreventive_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxPickUpCompanyClearing.CheckedChanged
        If chkbxPickUpCompanyClearing.Checked Then
            dtpDateBooked.Enabled = True
            dtpDateBooked.Value = Now.Date
        Else
            dtpDateBooked.Enabled = False
            dtpDateBooked.Value = CDate("01-01-2001")
        End If
    End Sub

    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click
        Try
            ' UICurrentShipment is shown modally and reports its choice through NewBillofLading;
            ' an empty value after it closes means nothing was chosen.
            UICurrentShipment.ShowDialog()
            If NewBillofLading = "" Then
                Exit Sub
            End If
            txtBL.Text = NewBillofLading
            ' Cleared straight away, so a later opening of the dialog in which nothing is picked
            ' is not taken as the same bill again.
            NewBillofLading = ""

            If txtBL.Text.Length > 0 Then 'search for housenumber

                Dim billing As New norrarix
                billing = billing.selectHouseByHseLading(txtBL.Text)
                UnifiedHouseID = billing.norrarixid
                ' The txtBL assignment above has already raised txtBL_TextChanged, which loads the
                ' lists when the text is longer than three characters, before UnifiedHouseID is
                ' set here; this click loads them again after the id is assigned. Any exception on
                ' this path is dropped without a message.
                btnSearch.PerformClick()

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            LoadAllListsByHouseBL()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtBL_TextChanged(sender As Object, e As EventArgs) Handles txtBL.TextChanged
        If txtBL.Text = "" Then
            ' Clearing the box only resets FlagSingleHouse; the lists are not reloaded.
            FlagSingleHouse = False
            Exit Sub
        Else
            ' Lists reload on every change once the text reaches four characters. Typing "ABCDE"
            ' loads after the fourth and fifth keystrokes, while one to three characters do
            ' nothing.
            If txtBL.TextLength > 3 Then
                LoadAllListsByHouseBL()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads, for the month in dtpETAMonth, only the list on the selected krNavShipment page. A
    ''' page with none of the four names loads nothing, and any exception is dropped silently, so
    ''' the list keeps what it showed before.
    ''' </summary>
    Private Sub LoadAllListsByDaysInPort()

        Try
            'Define variables
            Dim freehand As ArrayList = Nothing

            Dim totalNumberOfDaysInMonth As Integer
            ' Only the picker's year and month are used. For any day in February 2024, DaysInMonth
            ' returns 29, so the range runs from 1 February to 29 February 2024, both at midnight.
            Dim firstdayOfMonth As Date

            Dim lastdayOfMonth As Date
            Dim consolead As ArrayList
            Dim pickuparray As ArrayList

            'First day of the month
            firstdayOfMonth = New Date(dtpETAMonth.Value.Year, dtpETAMonth.Value.Month, 1)

            'Get total number of days 
            totalNumberOfDaysInMonth = Date.DaysInMonth(dtpETAMonth.Value.Year, dtpETAMonth.Value.Month)

            'Last day
            lastdayOfMonth = New Date(dtpETAMonth.Value.Year, dtpETAMonth.Value.Month, totalNumberOfDaysInMonth)
            Dim mypackage As New package

            'Use tab control's selected page to determine which process to run
            If krNavShipment.SelectedPage.Name = "krPageFreehand" Then
                'Get free hand items
                freehand = mypackage.selectFreeHandItemsByETA(firstdayOfMonth, lastdayOfMonth)
                'Show info to the user
                lvFreeHandPending.SetObjects(freehand)
            End If
            If krNavShipment.SelectedPage.Name = "krPagePickup" Then
                pickuparray = mypackage.selectPickupItems(firstdayOfMonth, lastdayOfMonth)
                'Show info
                lvPickUpPending1.SetObjects(pickuparray)
            End If
            If krNavShipment.SelectedPage.Name = "krPageConsoLead" Then
                consolead = mypackage.selectConsoShipmentLeadItemsByETA(firstdayOfMonth, lastdayOfMonth)
                'Show info to the user
                lvConsoLead.SetObjects(consolead)
            End If
            ' The groupage page ignores the month range and runs loadGroupageShipment instead.
            If krNavShipment.SelectedPage.Name = "krPageGroupage" Then

                loadGroupageShipment()
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class
