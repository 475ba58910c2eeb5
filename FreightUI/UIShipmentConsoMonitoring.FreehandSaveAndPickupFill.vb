' Copies freehand-shipment fields from the form's controls into a new trackingconsolidation,
' passes it to addFreeHandShipment or EditFreeHandShipment, shows the outcome in
' lblRelExamSaveInfo and then starts worker. The two save paths build the same object; they differ
' only in where DateUpdated comes from and in that a successful edit reloads the lists through
' fillRel and loadFreeHandShipment. The date "01-01-2001" serves as the "no date" marker: pickers
' are reset to it, and it is stored whenever the matching checkbox is off. The pickup side runs
' the other way: fillPickup reads the pickup records for NorrarixID_PickUp and copies a single
' returned record back into the pickup detail controls. The form-level values NorrarixID_FHS,
' FHSEmployeeID, CurrID and myuserid must already be set before either save runs.
Imports System.Data.OleDb
Imports Microsoft.ReportingServices.Diagnostics.Utilities
Imports MySql.Data.MySqlClient
Imports BrightIdeasSoftware
Imports System.IO
Imports LansaVex
Imports System.Math
Imports ListView = System.Windows.Forms.ListView
Imports Stimulsoft.Report
Imports ComponentFactory.Krypton.Navigator
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class UIShipmentConsoMonitoring
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts a new freehand record. It refuses to save while the file-received picker still holds
    ''' the marker date, and any exception while building or saving sets the label to "Not saved"
    ''' and shows the message.
    ''' </summary>
    Private Sub Relsaveinfo()
        Try
            ' The string is converted to a Date for the comparison. Because Value includes the
            ' time of day, only the marker date at midnight counts as unset.
            If dtpDateFileReceived.Value = "01-01-2001" Then
                MessageBox.Show("Check Date File Received")
            Else
                Dim newtrackingconsolidation As New trackingconsolidation
                ' Only NorrarixID_FHS and the ETA date come from the form. Every other argument
                ' is a fixed value.
                Dim newnorrarix As New norrarix(NorrarixID_FHS, Nothing, "", New OceanMaster(0, dtpFreeHandETA.Value.Date, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                With newtrackingconsolidation
                    ' Either branch builds an employee whose only filled fields are the ID and "ON
                    ' DUTY". When FHSEmployeeID is 0, the ID passed is 0.
                    If FHSEmployeeID = 0 Then
                        .Employee = New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                    Else
                        .Employee = New employee(FHSEmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                    End If
                    .DateUpdated = dtpDateUpdated.Value.Date
                    .Norrarix = newnorrarix
                    ' A real date marks the documents as received, shows pnlDateReceived and
                    ' stores the date. The marker date leaves DocsReceived False and stores the
                    ' marker itself.
                    If dtpDateFileReceived.Value <> "01-01-2001" Then
                        .DocsReceived = True
                        pnlDateReceived.Visible = True
                        .DateDocsReceived = dtpDateFileReceived.Value.Date
                    Else
                        .DocsReceived = False
                        .DateDocsReceived = "01-01-2001"
                    End If
                    If chkbxFreehandPaid.Checked = True Then
                        .AdminChargesPaid = True
                    Else
                        .AdminChargesPaid = False
                    End If
                    .TrackingStatus = cboFreeHandStatus.Text
                    .ShippingRemarks = txtFreehandRemarks.Text
                    ' Runs once TrackingStatus, ShippingRemarks and the fields above are set. At
                    ' that point the object does not yet carry the manifest, release, charge or
                    ' currency values assigned below.
                    .AddConsoTrackingStatus()
                    ' Saving also syncs the picker's Enabled state to the checkbox. An unchecked
                    ' box stores the marker date whatever the picker shows.
                    If chkbxManifestSent.Checked = True Then
                        .ManifestSent = True
                        dtpDateManifestSent.Enabled = True
                        .DateManifestSent = dtpDateManifestSent.Value.Date
                    Else
                        .ManifestSent = False
                        dtpDateManifestSent.Enabled = False
                        .DateManifestSent = "01-01-2001"
                    End If

                    If chkbxIntDelOrder.Checked = True Then
                        .InternalDORelease = True
                        dtpIntDelOrder.Enabled = True
                        ' The release date is the value of dtpIntDelOrder.
                        .InternalDOReleaseDate = dtpIntDelOrder.Value.Date
                    Else
                        .InternalDORelease = False
                        dtpIntDelOrder.Enabled = False
                        .InternalDOReleaseDate = "01-01-2001"
                    End If
                    ' Only the ID comes from the form. The permission flags are fixed values.
                    .User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                    If chkbxToBeClearedByCompany.Checked = True Then
                        .ClearingByCompany = True
                    Else
                        .ClearingByCompany = False
                    End If
                    If chkbxQuotationSent.Checked = True Then
                        .Quotation = True
                    Else
                        .Quotation = False
                    End If
                    If chkbxReadyForBilling.Checked = True Then
                        .Readyforbilling = True
                    Else
                        .Readyforbilling = False
                    End If
                    ' Blank text becomes 0. Any other text is handed on as typed and converted on
                    ' assignment, so text that cannot convert raises an exception and ends in the
                    ' "Not saved" branch of the Catch.
                    .Freight = If(txtFreightAmount.Text = "", 0, txtFreightAmount.Text)
                    .HandlingCharges = If(txtHandlingCharges.Text = "", 0, txtHandlingCharges.Text)
                    ' Only the currency ID comes from the form, through CurrID.
                    .FreightCurrency = New freightCurrency(CurrID, "", 0, "", Nothing, Nothing, "", "")

                End With

                ' A False result leaves the form as it is apart from the label; nothing is
                ' refreshed after an insert.
                If newtrackingconsolidation.addFreeHandShipment = True Then
                    lblRelExamSaveInfo.Text = "Save successful"

                Else
                    lblRelExamSaveInfo.Text = "Not saved"

                End If
                ' Runs after both a successful and a failed insert, but is skipped when an
                ' exception is thrown.
                worker.Start()
            End If
        Catch ex As Exception
            lblRelExamSaveInfo.Text = "Not saved"
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Updates the existing freehand record with the same fields as Relsaveinfo, but without the
    ''' file-received date check. On success it refreshes the related lists.
    ''' </summary>
    Private Sub RelUpdateInfo()
        Try
            Dim newtrackingconsolidation As New trackingconsolidation
            Dim newnorrarix As New norrarix(NorrarixID_FHS, Nothing, "", New OceanMaster(0, dtpFreeHandETA.Value.Date, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            With newtrackingconsolidation
                If FHSEmployeeID = 0 Then
                    .Employee = New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                Else
                    .Employee = New employee(FHSEmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                End If
                ' Unlike Relsaveinfo, the update date is always today rather than the
                ' dtpDateUpdated value.
                .DateUpdated = Now.Date
                .Norrarix = newnorrarix
                ' With no guard before this point, a picker left at the marker date saves
                ' DocsReceived as False instead of blocking the update.
                If dtpDateFileReceived.Value <> "01-01-2001" Then
                    .DocsReceived = True
                    pnlDateReceived.Visible = True
                    .DateDocsReceived = dtpDateFileReceived.Value.Date
                Else
                    .DocsReceived = False
                    .DateDocsReceived = "01-01-2001"
                End If
                If chkbxFreehandPaid.Checked = True Then
                    .AdminChargesPaid = True
                Else
                    .AdminChargesPaid = False
                End If
                .TrackingStatus = cboFreeHandStatus.Text
                .ShippingRemarks = txtFreehandRemarks.Text
                .AddConsoTrackingStatus()
                If chkbxManifestSent.Checked = True Then
                    .ManifestSent = True
                    dtpDateManifestSent.Enabled = True
                    .DateManifestSent = dtpDateManifestSent.Value.Date
                Else
                    .ManifestSent = False
                    dtpDateManifestSent.Enabled = False
                    .DateManifestSent = "01-01-2001"
                End If

                If chkbxIntDelOrder.Checked = True Then
                    .InternalDORelease = True
                    dtpIntDelOrder.Enabled = True
                    ' The release date is the value of dtpIntDelOrder.
                    .InternalDOReleaseDate = dtpIntDelOrder.Value.Date
                Else
                    .InternalDORelease = False
                    dtpIntDelOrder.Enabled = False
                    .InternalDOReleaseDate = "01-01-2001"
                End If
                .User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                If chkbxToBeClearedByCompany.Checked = True Then
                    .ClearingByCompany = True
                Else
                    .ClearingByCompany = False
                End If
                If chkbxQuotationSent.Checked = True Then
                    .Quotation = True
                Else
                    .Quotation = False
                End If
                If chkbxReadyForBilling.Checked = True Then
                    .Readyforbilling = True
                Else
                    .Readyforbilling = False
                End If
                ' IIf always evaluates both branches, unlike the If used in Relsaveinfo. Both
                ' branches here only read text, so the result is the same: blank becomes 0.
                .Freight = IIf(txtFreightAmount.Text = "", 0, txtFreightAmount.Text)
                .HandlingCharges = IIf(txtHandlingCharges.Text = "", 0, txtHandlingCharges.Text)
                .FreightCurrency = New freightCurrency(CurrID, "", 0, "", Nothing, Nothing, "", "")

            End With

            ' fillRel runs before loadFreeHandShipment, and both run only when the edit reports
            ' success.
            If newtrackingconsolidation.EditFreeHandShipment = True Then
                lblRelExamSaveInfo.Text = "Update successful"
                fillRel()
                loadFreeHandShipment()
            Else
                lblRelExamSaveInfo.Text = "Not Updated"
            End If
            ' As in Relsaveinfo, this runs after either outcome but not after an exception.
            worker.Start()
        Catch ex As Exception
            lblRelExamSaveInfo.Text = "Not Updated"
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Resets the remarks, status, the two release and manifest pickers and six checkboxes. The
    ''' file-received date, ETA, amounts and currency are left as they are.
    ''' </summary>
    Private Sub Relcleaner()
        txtFreehandRemarks.Text = ""
        cboFreeHandStatus.Text = ""
        dtpIntDelOrder.Value = "01-01-2001"
        dtpDateManifestSent.Value = "01-01-2001"
        ' If the box was checked, unchecking it fires the CheckedChanged handler, which disables
        ' the picker and sets it to the marker date again.
        chkbxManifestSent.Checked = False
        chkbxFreehandPaid.Checked = False
        chkbxIntDelOrder.Checked = False
        chkbxQuotationSent.Checked = False
        chkbxReadyForBilling.Checked = False
        chkbxToBeClearedByCompany.Checked = False
    End Sub

    ''' <summary>
    ''' Besides clearing the fields, this disables pnlRelMain, so no freehand field can be edited
    ''' until the panel is enabled again.
    ''' </summary>
    Private Sub btnRelCancel_Click(sender As Object, e As EventArgs) Handles btnFHSCancel.Click
        Relcleaner()
        pnlRelMain.Enabled = False
    End Sub
    Private Sub lvFreeHandPending_KeyUp(sender As Object, e As KeyEventArgs) Handles lvFreeHandPending.KeyUp

        ' F5 reloads the pending list.
        If e.KeyData = Keys.F5 Then
            loadFreeHandShipment()
        End If

        ' KeyData includes modifier keys, so Shift+Down does not match, while plain Up or Down
        ' reruns the click handler so the details follow the row selected from the keyboard.
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            lvFreeHandPending_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Checking the box enables the manifest picker and sets it to today. Unchecking it disables
    ''' the picker and sets it to the marker date. Exceptions are ignored.
    ''' </summary>
    Private Sub chkbxExamMDAInspection_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxManifestSent.CheckedChanged
        Try
            If chkbxManifestSent.Checked = True Then
                dtpDateManifestSent.Enabled = True
                dtpDateManifestSent.Value = Now.Date
            Else
                dtpDateManifestSent.Enabled = False
                dtpDateManifestSent.Value = "01-01-2001"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens UIProjectTask as a modal dialog for the current freehand shipment, passing its ID, the
    ''' employee, the bill of lading number, taskID_Exam and "trackingfhs". Any error is silently
    ''' ignored.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            Dim objViewTaskDetails As New UIProjectTask(NorrarixID_FHS, myEmployeeID, BillOfLadingNo_FHS, taskID_Exam, "trackingfhs")
            objViewTaskDetails.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Replaces the pending-pickup list with the result of selectPickupItems. If anything fails,
    ''' the list keeps its previous contents and no message is shown.
    ''' </summary>
    Private Sub loadPickUpPendingShipment()
        Try
            Dim newpackage As New package
            Dim LoadPickupItems As ArrayList = newpackage.selectPickupItems
            lvPickUpPending1.SetObjects(LoadPickupItems)
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Saves through Pickupupdateinfo, then fillPickup re-reads the record so the controls show the
    ''' stored values.
    ''' </summary>
    Private Sub btnPickupAdd_Click(sender As Object, e As EventArgs) Handles btnPickupAdd.Click
        Pickupupdateinfo()
        fillPickup()
    End Sub

    ''' <summary>
    ''' Fills the pickup list for NorrarixID_PickUp and copies the row into the detail controls.
    ''' </summary>
    Private Sub fillPickup()
        Try
            Dim newtrackingconsolidation As New trackingconsolidation
            lvPickup.Items.Clear()
            ' Rows are selected by NorrarixID_PickUp, so that ID must be set before this call.
            Dim LoadItems As ArrayList = newtrackingconsolidation.selecttrackingPickUp(NorrarixID_PickUp)
            lvPickup.SetObjects(LoadItems)

            ' Details are copied only when exactly one row comes back. With zero or several rows
            ' the pickup controls keep their current values.
            If lvPickup.Items.Count = 1 Then
                ' Selecting the single row makes SelectedObjects yield that record, so the loop
                ' body runs once.
                lvPickup.Items(0).Selected = True
                For Each pickup As trackingconsolidation In lvPickup.SelectedObjects
                    With pickup
                        If .ClearingByCompany = True Then
                            chkbxPickUpCompanyClearing.Checked = True
                        Else
                            chkbxPickUpCompanyClearing.Checked = False
                        End If
                        ' The Booked check further down decides the final value of this picker.
                        dtpDateBooked.Value = .BookingDate
                        If .ManifestSent = True Then
                            chkbxPickupManifestSent.Checked = True
                        Else
                            chkbxPickupManifestSent.Checked = False
                        End If
                        If .DocsReceived = True Then
                            chkbxDocsReceived.Checked = True
                        Else
                            chkbxDocsReceived.Checked = False
                        End If
                        If .AdminChargesPaid = True Then
                            chkbxPickupChargesPaid.Checked = True
                        Else
                            chkbxPickupChargesPaid.Checked = False
                        End If
                        txtPickUpLocation.Text = .PickUpLocation
                        txtBookingNo.Text = .BookingReference
                        dtpPickupETD.Value = pickup.ETD
                        cboPickupStatus.Text = .TrackingStatus
                        txtPickUpRemarks.Text = .ShippingRemarks

                        If .InternalDORelease = True Then
                            chkbxPickupDORelease.Checked = True
                            ' Assigning a date outside the picker's MinDate–MaxDate range throws,
                            ' which jumps to the outer Catch and leaves the remaining controls
                            ' unfilled.
                            dtpPickUpIntDelOrder.Value = .InternalDOReleaseDate

                        Else
                            chkbxPickupDORelease.Checked = False
                            dtpPickUpIntDelOrder.Value = "01-01-2001"
                        End If

                        If .Quotation = True Then
                            chkbxPickUpQuotationSent.Checked = True

                        Else
                            chkbxPickUpQuotationSent.Checked = False
                        End If
                        txtPickUpFreightAmount.Text = .Freight
                        txtPickUpHandlingCharges.Text = .HandlingCharges
                        ' If FreightCurrency is Nothing, this raises an exception. The outer Catch
                        ' then shows it, and the fields below are not filled.
                        cboPickUpCurrency.Text = pickup.FreightCurrency.currencysymbol
                        txtPickUpLocation.Text = .PickUpLocation
                        If .DropConfirmed = True Then
                            chkbxDropConfirmed.Checked = True

                        Else
                            chkbxDropConfirmed.Checked = False
                        End If
                        cboPickUpType.Text = .PickUpType

                        If .CargoPicked = True Then
                            chkbxPickup.Checked = True

                            ' Unlike the other assignments, a PickUpDate the picker cannot take is
                            ' ignored here. The picker keeps its previous value and the remaining
                            ' fields still load.
                            Try
                                dtpPickupDate.Value = .PickUpDate
                            Catch ex As Exception

                            End Try

                        Else
                            chkbxPickup.Checked = False
                            dtpPickupDate.Value = "01-01-2001"
                        End If

                        ' A booked record enables the booking-date picker. A record that is not
                        ' booked gets the marker date, but the picker's Enabled state is left
                        ' unchanged.
                        If .Booked = True Then
                            chkbxPickUpBooked.Checked = True
                            dtpDateBooked.Enabled = True
                            dtpDateBooked.Value = .BookingDate
                        Else
                            chkbxPickUpBooked.Checked = False
                            dtpDateBooked.Value = "01-01-2001"
                        End If

                        txtBookingNo.Text = .BookingReference

                        dtpPickupETD.Value = .ETD
                    End With
                Next
            End If
        Catch ex As Exception
            ' Any failure stops the copy partway, so the controls may show a mix of the new
            ' record's values and the old ones.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
