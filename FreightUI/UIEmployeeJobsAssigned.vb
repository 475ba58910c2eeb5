' A Windows Forms screen where an employee works through the shipments assigned for delivery and
' records release, gate-out, delivery, billing and demurrage details. On load and on refresh,
' pending packages for the current employee fill the left list. Clicking a row copies that
' shipment's keys into the form's fields, then loads its single release record, its containers and
' its package shortages. Saving builds a release object from the controls and writes it. On
' success it also writes the shortages, clears the inputs and reloads both the list and the
' release. A timer then clears the result label.
Imports LansaVex

Public Class UIEmployeeJobsAssigned

    ''' <summary>
    ''' Key of the selected shipment, set by GetLvDeliveryShipmentObjects and read by fillRelease,
    ''' loadShipmentPkgs, Releaseupdateinfo and SaveShortages. While it is 0, Releaseupdateinfo
    ''' refuses to save.
    ''' </summary>
    Public Property NorrarixID_Delivery As Integer
    ''' <summary>
    ''' Set from the same selected row and read only by selectContainersDelivered. That call must
    ''' come after the row has been loaded.
    ''' </summary>
    Dim OceanMasterID_delivery As Integer
    Dim NorrarixID_Common As Integer
    Dim BillOfLadingNo_Common As String
    Dim BillOfLadingNo_Delivery As String
    Dim ClientID_Delivery As Integer
    Dim ClientName_Delivery As String
    Dim oceanmasterID_All As Integer
    Dim OceaanMasterBL As String
    Dim _clientEmail As String
    Dim _clientID As Integer
    ''' <summary>
    ''' Start of the working-day count. It falls back to today when the shipment has no recorded
    ''' duty payment.
    ''' </summary>
    Dim dateDutyPaid As Date
    ''' <summary>
    ''' End of the working-day count. It falls back to today when the shipment has not been
    ''' delivered.
    ''' </summary>
    Dim deliveryDate As Date

    Private Sub UIEmployeeJobsAssigned_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the pending-delivery list before any row can be clicked.
        loadShipmentExamination()

    End Sub

    Private Sub loadShipmentExamination()

        Try
            ' The constructor arguments are blank defaults. The object is built only so that its
            ' select method can be called.
            Dim pkg = New LansaVex.package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            ' The query is keyed on the global myEmployeeID, so the list shows only packages
            ' assigned to the signed-in employee.
            Dim mylist As ArrayList = pkg.selectClientPackagesDelivery(myEmployeeID)
            lvDeliveryPending.SetObjects(mylist)
            ' The label counts list rows, for example "7 BLs". If the query throws, the catch
            ' leaves the list and the label as they were.
            lblBLsReleased.Text = lvDeliveryPending.Items.Count & " BLs"

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The amount boxes are reset to "0" so CDec succeeds on the next save. The delivery place and
    ''' release date are not reset here.
    ''' </summary>
    Private Sub Releasecleaner()
        chkbxDelivered.Checked = False
        dtpDateDelivered.Value = Now.Date
        txtDeliveryReceivedBy.Text = ""
        txtDeliveryRemarks.Text = ""

        chkbxDelivered.Checked = False
        chkbxDeliveryBilled.Checked = False
        chkbxDeliveryReadyForBilling.Checked = False
        chkbxCompanyDelivery.Checked = False
        chkbxGatedOut.Checked = False
        chkbxWarehouse.Checked = False
        txtDeliveryReceivedBy.Text = ""
        txtDeliveryWaybillNo.Text = ""
        txtDeliveryRemarks.Text = ""

        chkbxReleasePreventive.Checked = False
        txtReleasePreventiveRemarks.Text = ""
        txtGateOutRemarks.Text = ""

        txtDemmurageDeliveryCharges.Text = 0
        txtDemurrageDeliveryPaidByCompany.Text = 0
        txtDemurrageDeliveryPaidByConsignee.Text = 0

    End Sub

    Private Sub selectContainersDelivered()
        ' Only the ID and a few defaults are filled in. The rest of this object serves as the
        ' carrier for selectContainersDelivered.
        Dim y = New LansaVex.OceanMaster(OceanMasterID_delivery, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        Dim lst As ArrayList = y.selectContainersDelivered
        lvContainersLeft.SetObjects(lst)

    End Sub
    Private Sub fillRelease()
        Try
            Dim y = New LansaVex.trackingrelease(Nothing, False, Date.MinValue, Date.MinValue, False, Date.MinValue, "", False, Date.MinValue, False, False, False, "", "", "", False, Nothing, Nothing, "", Date.MinValue, 0D, 0D, 0D, Date.MinValue, "", Date.MinValue)
            ' Cleared first, so a failed query leaves an empty list rather than the previous
            ' shipment's release.
            lvRelease1.Items.Clear()
            Dim mylist1 As ArrayList = y.selecttrackingrelease(NorrarixID_Delivery)
            lvRelease1.SetObjects(mylist1)
            ' Only a single release row fills the controls. With none or several, the controls
            ' keep whatever Releasecleaner left. Selecting the row makes SelectedObjects return
            ' exactly that release.
            If lvRelease1.Items.Count = 1 Then
                lvRelease1.Items.Item(0).Selected = True
                For Each rel As LansaVex.trackingrelease In lvRelease1.SelectedObjects
                    With rel
                        If rel.Preventive = True Then
                            chkbxReleasePreventive.Checked = True
                        Else
                            chkbxReleasePreventive.Checked = False
                        End If
                        ' A date outside the picker's allowed range throws here. The outer catch
                        ' then stops filling every control below.
                        dtpReleasePreventiveDate.Value = rel.PreventiveDate

                        'code below is catering for a release which was captured using the release receipt. Release date will be captured here but the preventive date will be 01-01-2001)
                        If dtpReleasePreventiveDate.Value = "01-01-2001" And dtpDelDateReleased.Value.Date > "01-01-2001" Then
                            chkbxReleasePreventive.Checked = True
                            dtpReleasePreventiveDate.Value = dtpDelDateReleased.Value
                        End If
                        txtReleasePreventiveRemarks.Text = rel.PreventiveRemarks


                        If rel.GatedOut = True Then
                            chkbxGatedOut.Checked = True
                        Else
                            chkbxGatedOut.Checked = False
                        End If
                        dtpGateOut.Value = .GatedOutDate
                        txtGateOutRemarks.Text = .GatedOutRemarks

                        ' Same rule for gate-out: an unset gate-out date with a real release date
                        ' becomes gated out on the release date.
                        If dtpGateOut.Value.Date = "01-01-2001" And dtpDelDateReleased.Value.Date > "01-01-2001" Then
                            chkbxGatedOut.Checked = True
                            dtpGateOut.Value = dtpDelDateReleased.Value
                        End If
                        If .Warehouse = True Then
                            chkbxWarehouse.Checked = True
                        Else
                            chkbxWarehouse.Checked = False
                        End If
                        If .delivered = True Then
                            chkbxDelivered.Checked = True
                        Else
                            chkbxDelivered.Checked = False
                        End If
                        If .CompanyDelivery = True Then
                            chkbxCompanyDelivery.Checked = True
                        Else
                            chkbxCompanyDelivery.Checked = False
                        End If
                        If .ReadyForBilling = True Then
                            chkbxDeliveryReadyForBilling.Checked = True
                        Else
                            chkbxDeliveryReadyForBilling.Checked = False
                        End If
                        If .Billed = True Then
                            chkbxDeliveryBilled.Checked = True
                        Else
                            chkbxDeliveryBilled.Checked = False
                        End If

                        txtDeliveryReceivedBy.Text = .ReceivedBy
                        txtDeliveryWaybillNo.Text = .WaybillNo
                        txtDeliveryRemarks.Text = .DeliveryRemarks
                        dtpDateDelivered.Value = rel.datedelivered
                        dtpDeliveryDateUpdated.Value = rel.DateUpdated
                        ' Date.MinValue lies below the earliest date a DateTimePicker accepts.
                        ' Assigning it would throw, so the picker keeps its current value instead.
                        If rel.dateClosed <> Date.MinValue Then dtpDateClosed.Value = rel.dateClosed
                        ' The amounts go into the text boxes as plain numbers, so
                        ' Releaseupdateinfo can read them back with CDec.
                        txtDemmurageDeliveryCharges.Text = .DelDemurrageAmount

                        txtDemurrageDeliveryPaidByCompany.Text = rel.DelDemurragePaidByCompany
                        txtDemurrageDeliveryPaidByConsignee.Text = rel.DelDemurragePaidByConsignee
                        dtpDateDemurrageDeliveryPaid.Value = .DelDemurragePaidDate

                    End With
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadShipmentPkgs()
        ' The blank package serves only as the object for the shortage query.
        Dim me1 = New LansaVex.package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
        Dim li As New ArrayList
        ' Returns the shipment's packages with their shortage figures. SaveShortages later walks
        ' these same row objects.
        li = me1.SelectPackageShortageByHouse(NorrarixID_Delivery)
        lvPackages.SetObjects(li)

    End Sub
    ''' <summary>
    ''' Counts working days inclusive of both ends, Monday to Friday. DateDiff with WeekOfYear
    ''' counts the week starts crossed, so the Sunday-based count and the Saturday-based count each
    ''' remove one weekend day per weekend. Example: Monday to the Friday of the next week gives 11
    ''' + 1 = 12 days, minus one Sunday boundary and one Saturday boundary, which is 10. If DateDiff
    ''' throws, the empty catch falls through and the function returns 0.
    ''' </summary>
    Function getWorkingDaysBetween(ByVal startDate As DateTime, ByVal endDate As DateTime) As Integer

        ' Called from GetLvDeliveryShipmentObjects with the duty-paid date and the delivery date.
        ' When start and end are the same day the result is 1, whichever weekday it is.
        Try
            Dim result As Integer

            Dim totalDays As Integer = DateDiff(DateInterval.Day, startDate, endDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1
            Dim totalWeekendDays As Integer = DateDiff(DateInterval.WeekOfYear, startDate, endDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            Dim totalSundays As Integer = DateDiff(DateInterval.WeekOfYear, startDate, endDate, FirstDayOfWeek.Saturday, FirstWeekOfYear.Jan1)

            result = totalDays - totalWeekendDays - totalSundays

            Return result

        Catch ex As Exception

        End Try

    End Function
    Private Sub Releaseupdateinfo()
        Try
            ' An Integer compared with Nothing is compared with 0, so this catches a form where no
            ' row has been clicked yet.
            If NorrarixID_Delivery = Nothing Then
                MsgBox("Please select BL")
                Exit Sub
            End If

            ' A delivered shipment needs a place, because the place travels to the save through
            ' the norrarix built below.
            If chkbxDelivered.Checked = True And cboDeliveryPlace.Text = "" Then
                MsgBox("Please Select Delivery Type")
                cboDeliveryPlace.Focus()
                Exit Sub
            End If
            ' The blank release is filled field by field from the controls below before the edit
            ' call.
            Dim rels = New LansaVex.trackingrelease(Nothing, False, Date.MinValue, Date.MinValue, False, Date.MinValue, "", False, Date.MinValue, False, False, False, "", "", "", False, Nothing, Nothing, "", Date.MinValue, 0D, 0D, 0D, Date.MinValue, "", Date.MinValue)
            ' Only the shipment ID and the chosen delivery place are meaningful here. The place is
            ' the argument taken from cboDeliveryPlace.
            Dim oh = New LansaVex.norrarix(NorrarixID_Delivery, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "Terms", Nothing, Nothing, Date.MinValue, cboDeliveryPlace.Text, "", "", Nothing, "", "", "", "", "", Nothing)

            With rels
                ' The release date comes from the picker that GetLvDeliveryShipmentObjects set
                ' from the examination's terminal release date.
                .releasedate = dtpDelDateReleased.Value.Date
                .releaseitem = oh

                If chkbxDelivered.Checked Then
                    .datedelivered = dtpDateDelivered.Value.Date
                    .delivered = True
                Else
                    ' When a checkbox is off, its date is stored as 01-01-2001. fillRelease and
                    ' the CloseUp handler treat that value as "not set".
                    .datedelivered = "01-01-2001"
                    .delivered = False
                End If

                If chkbxReleasePreventive.Checked Then
                    .Preventive = True
                    .PreventiveDate = dtpReleasePreventiveDate.Value.Date
                Else
                    .Preventive = False
                    .PreventiveDate = "01-01-2001"
                End If
                .PreventiveRemarks = txtReleasePreventiveRemarks.Text

                If chkbxGatedOut.Checked Then
                    .GatedOut = True
                    .GatedOutDate = dtpGateOut.Value.Date
                    ' The gate-out remarks are saved in both branches, so remarks persist even
                    ' when the shipment is not gated out.
                    .GatedOutRemarks = txtGateOutRemarks.Text
                Else
                    .GatedOut = False
                    .GatedOutDate = "01-01-2001"
                    .GatedOutRemarks = txtGateOutRemarks.Text
                End If

                If chkbxWarehouse.Checked = True Then
                    .Warehouse = True
                Else
                    .Warehouse = False
                End If
                If chkbxCompanyDelivery.Checked = True Then
                    .CompanyDelivery = True
                Else
                    .CompanyDelivery = False
                End If


                If chkbxDeliveryReadyForBilling.Checked = True Then
                    .ReadyForBilling = True
                Else
                    .ReadyForBilling = False
                End If

                ' The closed date is always taken from the picker. After a load where the record
                ' had no closed date, the picker still shows its previous value.
                .dateClosed = dtpDateClosed.Value.Date

                .ReceivedBy = txtDeliveryReceivedBy.Text
                .WaybillNo = txtDeliveryWaybillNo.Text
                If chkbxDeliveryBilled.Checked Then
                    .Billed = True
                Else
                    .Billed = False
                End If
                .DeliveryRemarks = txtDeliveryRemarks.Text
                ' The acting user comes from the global myuserid. The long list of flags only
                ' satisfies the constructor.
                .User = New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                ' The update date is always today on save, whatever the update-date picker shows.
                .DateUpdated = Now.Date
                ' The release employee is the signed-in employee from the global myEmployeeID.
                .Employee = New LansaVex.employee(myEmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)


                .DelDemurragePaidDate = dtpDateDemurrageDeliveryPaid.Value.Date
                ' The three amounts go through CDec. An empty or non-numeric box throws here, the
                ' catch ends the save with a message, and nothing is written.
                .DelDemurragePaidByConsignee = CDec(txtDemurrageDeliveryPaidByConsignee.Text)
                .DelDemurragePaidByCompany = CDec(txtDemurrageDeliveryPaidByCompany.Text)
                .DelDemurrageAmount = CDec(txtDemmurageDeliveryCharges.Text)

            End With

            ' Steps run in a set order. Clearing comes first, so fillRelease can then show what
            ' was actually saved. SaveShortages runs after the success text is set, so a shortage
            ' failure replaces "Update successful" with its own message.
            If rels.edittrackingrelease Then
                Releasecleaner()
                lblReleaseSaveResults.Text = "Update successful"
                SaveShortages()
                loadShipmentExamination()
                fillRelease()

            Else
                lblReleaseSaveResults.Text = "Not updated"
            End If
            ' Starts in both outcomes. worker_Tick clears the result label and stops the timer, so
            ' the message stays up for one timer interval.
            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub SaveShortages()
        Try
            Dim pkgs = New LansaVex.package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            ' One package object is reused for every row. Each pass overwrites the ID, shortage
            ' and remarks before editShortage, and a failure is shown on the result label.
            For Each row As LansaVex.package In lvPackages.Objects
                With pkgs

                    ' Only the ID, shortage, remarks, shipment and user are set. editShortage sees
                    ' the rest of the fields as blank defaults.
                    .packageid = row.packageid
                    .Shortages = row.Shortages
                    ' Ties each shortage to the selected shipment through a norrarix built from
                    ' NorrarixID_Delivery.
                    .norrarix = New LansaVex.norrarix(NorrarixID_Delivery, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    .PackageRemarks = row.PackageRemarks
                    .MyUser = New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

                    ' Failures don't stop the loop, so later rows are still written. The label
                    ' only shows that at least one row failed.
                    If Not .editShortage Then
                        lblReleaseSaveResults.Text = "Shortages not updated"
                    End If
                End With
            Next
        Catch ex As Exception
            ' An exception ends the loop, so rows after the failing one are not written.
            lblReleaseSaveResults.Text = "Shortages not updated"
        End Try

    End Sub


    Private Sub dtpdatedelivered_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDateDelivered.CloseUp
        Try

            ' Moves the release date back to match a delivery picked before it, unless the
            ' delivery is the unset date. After this, the delivery date is on or after the release
            ' date in every case except the unset date.
            If dtpDateDelivered.Value.Date < dtpDelDateReleased.Value.Date And dtpDateDelivered.Value.Date <> "01-01-2001" Then
                MsgBox("Date delivered cannot come before date Terminal release done", MsgBoxStyle.Information, "Release Dates")
                dtpDelDateReleased.Value = dtpDateDelivered.Value
            End If

            ' A future date resets the picker to now and stops, so none of the checkboxes below
            ' change.
            If dtpDateDelivered.Value.Date > Now.Date Then
                MsgBox("Delivery date cannot be in the future", MsgBoxStyle.Information, "Delivery Date")
                dtpDateDelivered.Value = Now
                Exit Sub
            End If


            ' Delivery before the preventive date pulls the preventive date back when preventive
            ' is already on. It also marks the shipment gated out on the delivery date if it was
            ' not.
            If dtpDateDelivered.Value.Date < dtpReleasePreventiveDate.Value.Date And dtpDateDelivered.Value.Date <> "01-01-2001" Then
                If chkbxReleasePreventive.Checked = True Then
                    chkbxReleasePreventive.Checked = True
                    dtpReleasePreventiveDate.Value = dtpDateDelivered.Value
                End If


                If chkbxGatedOut.Checked = False Then
                    chkbxGatedOut.Checked = True
                    dtpGateOut.Value = dtpDateDelivered.Value
                End If
            End If



            ' Example: release on the 10th, delivery picked on the 12th, preventive and gated-out
            ' off. Preventive and gated-out both become checked with the 12th, and delivered is
            ' ticked. Boxes already checked keep their own dates.
            If dtpDateDelivered.Value.Date >= dtpDelDateReleased.Value.Date Then
                If chkbxReleasePreventive.Checked = False Then
                    chkbxReleasePreventive.Checked = True
                    dtpReleasePreventiveDate.Value = dtpDateDelivered.Value
                End If

                If chkbxGatedOut.Checked = False Then
                    chkbxGatedOut.Checked = True
                    dtpGateOut.Value = dtpDateDelivered.Value
                End If
                chkbxDelivered.Checked = True
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefreshList.LinkClicked
        ' Reloads only the pending list. The selected shipment's fields and the release controls
        ' stay as they are.
        loadShipmentExamination()

    End Sub

    Private Sub worker_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles worker.Tick
        ' Fires once after each save attempt, because it stops the timer that Releaseupdateinfo
        ' started.
        lblReleaseSaveResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnReleaseAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReleaseAdd.Click
        ' The date check only marks the picker. Releaseupdateinfo runs whether or not the marker
        ' is set.
        CheckUpDateDates()
        Releaseupdateinfo()

    End Sub
    Private Sub CheckUpDateDates()

        ' The update-date picker must show today. After fillRelease loads an older DateUpdated,
        ' the marker appears until the picker is set to today.
        If dtpDeliveryDateUpdated.Value.Date <> Now.Date Then
            ErrorProvider1.SetError(dtpDeliveryDateUpdated, "Please Check Update Date")
            Exit Sub
        Else
            ErrorProvider1.SetError(dtpDeliveryDateUpdated, "")
        End If

    End Sub
    Private Async Function GetLvDeliveryShipmentObjects() As Task(Of String)
        Try
            ' Awaiting yields to the message loop once. The rest then resumes on the UI thread,
            ' because the await captures the Windows Forms context, so the controls can still be
            ' set directly.
            Await Threading.Tasks.Task.Delay(1)
            ' With several rows selected, each pass overwrites the fields, so the last selected
            ' row wins. With none selected, the fields keep the previous shipment and the reloads
            ' below use it.
            For Each pk As LansaVex.package In lvDeliveryPending.SelectedObjects
                With pk
                    NorrarixID_Delivery = pk.norrarix.norrarixid
                    OceanMasterID_delivery = pk.norrarix.oceanmaster.oceanmasterid
                    NorrarixID_Common = pk.norrarix.norrarixid
                    BillOfLadingNo_Common = pk.norrarix.billoflading
                    BillOfLadingNo_Delivery = pk.norrarix.billoflading
                    ClientID_Delivery = pk.client.clientid
                    ClientName_Delivery = pk.client.name


                    cboDeliveryPlace.Text = pk.norrarix.PlaceOfDelivery

                    ' Set before fillRelease runs, because fillRelease compares the saved
                    ' preventive and gate-out dates against this picker.
                    dtpDelDateReleased.Value = pk.norrarix.Exm.TerminalReleaseDate

                    oceanmasterID_All = pk.norrarix.oceanmaster.oceanmasterid
                    OceaanMasterBL = pk.norrarix.oceanmaster.billoflading

                    _clientEmail = pk.client.email
                    _clientID = pk.client.clientid

                    ' When duty payment is unset, the label says "NOT Recorded" and the count
                    ' starts from today. Otherwise the label shows the date, for example "Mon, 05
                    ' Mar 2018".
                    dateDutyPaid = pk.norrarix.boe.datedutypaid.ToString("ddd, dd MMM yyyy")
                    If dateDutyPaid = "01-01-2001" Then
                        lblDateDutyPaid.Text = "NOT Recorded"
                        dateDutyPaid = Now.Date
                    Else
                        lblDateDutyPaid.Text = dateDutyPaid.Date.ToString("ddd, dd MMM yyyy")

                    End If


                    deliveryDate = pk.norrarix.rel.datedelivered

                    ' Both the saved "not set" date and Date.MinValue mean no delivery yet, so the
                    ' count runs up to today.
                    If deliveryDate.Date = "01-01-2001" Or deliveryDate.Date = "01-01-0001" Then
                        deliveryDate = Now.Date

                    End If


                    ' Kept in its own try, so a missing release or examination employee does not
                    ' skip the working-day count below.
                    Try
                        lblRelDemmurrageDays.Text = .norrarix.RelDaysInDemurrage

                        ' When the release has no employee name yet, the examination employee is
                        ' shown instead.
                        If pk.norrarix.rel.Employee.Name = "" Then
                            cboDeliveryEmployee.Text = pk.norrarix.Exm.Employee.CompleteName
                        Else
                            cboDeliveryEmployee.Text = pk.norrarix.rel.Employee.CompleteName

                        End If
                    Catch ex As Exception
                    End Try

                    Try
                        ' For example, duty paid on a Monday and delivered on the Friday of the
                        ' next week shows 10.
                        lblNoOfDaysSinceDutyPaid.Text = getWorkingDaysBetween(dateDutyPaid, deliveryDate)

                    Catch ex As Exception
                    End Try
                End With
            Next
            ' Runs after the loop, so both loads use the IDs of the last row read. Any exception
            ' before the return gives "Error".
            fillRelease()
            loadShipmentPkgs()
            Return "OK"
        Catch eX As Exception
            Return "Error"
        End Try
    End Function

    ''' <summary>
    ''' Clears the inputs first, so a shipment without exactly one release row does not show the
    ''' previous shipment's values.
    ''' </summary>
    Private Async Sub lvDeliveryPending_Click(sender As Object, e As EventArgs) Handles lvDeliveryPending.Click
        Try
            Releasecleaner()
            ' On "Error" the handler returns before loading containers. The release and package
            ' lists keep whatever was loaded before the failure.
            If Await GetLvDeliveryShipmentObjects() <> "OK" Then
                MsgBox("The selected delivery could not be loaded", vbExclamation)
                Return
            End If
            ' Needs OceanMasterID_delivery, which is only set once the awaited load has finished.
            selectContainersDelivered()
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub
End Class
