' Runs the compliance and examination tabs of the shipment monitoring form. A compliance record
' for the selected BL (NorrarixID_Compliance) is built from the tab's controls, written through
' trackingcompliance (addcompliance or editcompliance), and read back by fillcompliance into
' lvCompliance and, when there is a single record, into the same controls. After a write the
' pending list is reloaded and worker.Start is called. The date 2001-01-01 is used throughout as
' the "not set" marker: duty not paid, delivery order not requested or not issued, and no terminal
' release date. The pending and examination ObjectListViews are filled with package objects and
' coloured row by row and cell by cell.
Imports BrightIdeasSoftware
Imports LansaVex

Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckUpDateDates runs before dateDutyPaid is tested. When duty is paid, complianceupdateinfo
    ''' edits the record and fillcompliance then reads it back, so the list shows what was stored.
    ''' complianceupdateinfo repeats the duty test itself.
    ''' </summary>
    Private Sub btnComplianceAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComplianceAdd.Click
        CheckUpDateDates()

        If dateDutyPaid = "01-01-2001" Then
            MsgBox("Duty Not Paid")
        Else
            complianceupdateinfo()
            fillcompliance()
        End If
    End Sub
    ''' <summary>
    ''' Lists every compliance record for NorrarixID_Compliance in lvCompliance. When exactly one
    ''' record comes back, its cells are copied into the editing controls by sub-item index. Those
    ''' indexes depend on the order of the SubItems.Add calls below: 0 date, 1 officer, 2 delivery,
    ''' 3 exam officer, 4 scan, 5 reason, 6 BOE status, 7 DO requested, 8 its date, 9 DO issued, 10
    ''' its date, 11 low risk, 12 updated. Adding or reordering a column means changing both parts
    ''' together.
    ''' </summary>
    Private Sub fillcompliance()

        Try
            ' This instance exists only so selectcompliance can be called on it; its constructor
            ' values are not used for the lookup.
            Dim mycompliance As New trackingcompliance(Nothing, "", Date.MinValue, "", 2, 0, "", Nothing, "", False, Date.MinValue, False, Date.MinValue, False, Nothing, Date.MinValue, Nothing)


            ' Clearing first stops repeated calls from piling up duplicate rows.
            lvCompliance.Items.Clear()
            Dim compliances As ArrayList = mycompliance.selectcompliance(NorrarixID_Compliance)
            Dim val As trackingcompliance
            ' If the lookup returns Nothing, the list stays empty and the single-record branch
            ' below is skipped, so the controls keep whatever they already held.
            If compliances IsNot Nothing Then
                For Each val In compliances

                    Dim itemcompl As New ListViewItem(val.compliancedate)
                    itemcompl.SubItems.Add(val.complianceofficer)
                    ' Math.Abs displays the magnitude, so a stored -1 would show as 1 and then
                    ' reload as Yes at the check further down.
                    itemcompl.SubItems.Add(Math.Abs(val.deliveryallowed))
                    itemcompl.SubItems.Add(val.examinationofficer)
                    itemcompl.SubItems.Add(Math.Abs(val.scan))
                    itemcompl.SubItems.Add(val.reason)
                    itemcompl.SubItems.Add(val.bOEStatus)
                    itemcompl.SubItems.Add(val.DeliveryOrderRequested)
                    itemcompl.SubItems.Add(val.DateDeliveryOrderRequested)
                    itemcompl.SubItems.Add(val.DOIssued)
                    itemcompl.SubItems.Add(val.DateDOIssued)
                    itemcompl.SubItems.Add(val.LowRisk)
                    itemcompl.SubItems.Add(val.DateUpdated)

                    lvCompliance.Items.Add(itemcompl)
                Next
            End If

            ' With zero records or with several, none of the editing controls are touched.
            If lvCompliance.Items.Count = 1 Then

                Dim itemsel = lvCompliance.Items(0)
                dtpComplianceDate.Value = CDate(itemsel.Text)

                txtComplianceOfficer.Text = itemsel.SubItems(1).Text


                ' Stored values are 1 for Yes, 0 for No and 2 for neither. A 2 matches no branch
                ' here, so the delivery radio buttons keep their previous state. The scan value
                ' follows the same 1/0/2 pattern.
                If CType(itemsel.SubItems(2).Text, Integer) = 1 Then
                    rbDelYes.Checked = True
                ElseIf CType(itemsel.SubItems(2).Text, Integer) = 0 Then
                    rbDelNo.Checked = True
                    txtDeliveryReason.Text = itemsel.SubItems(5).Text
                End If

                ' A scan value of 1 checks both scanning radio buttons and 0 checks both
                ' examination ones. The test for 0 compares the cell text to a number through
                ' implicit conversion.
                If CType(itemsel.SubItems(4).Text, Integer) = 1 Then
                    rbScanning.Checked = True
                    rbComplianceScan.Checked = True
                ElseIf itemsel.SubItems(4).Text = 0 Then
                    rbComplianceExam.Checked = True
                    rbExamination.Checked = True
                End If
                txtExamOfficer.Text = itemsel.SubItems(3).Text
                ' The reason is assigned here whatever the delivery answer, so the assignment
                ' inside the No branch has no further effect.
                txtDeliveryReason.Text = itemsel.SubItems(5).Text

                ' CBool needs the text "True" or "False". Any failed conversion ends in the Catch,
                ' which reports it, leaving the remaining controls unfilled.
                Dim BOErisk = CBool(itemsel.SubItems(11).Text)
                If BOErisk = True Then
                    rbLowRiskBOE.Checked = True
                Else
                    rbHighRiskBOE.Checked = True
                End If

                cboComplianceStatus.Text = itemsel.SubItems(6).Text

                Dim booldo = CBool(itemsel.SubItems(7).Text)

                ' The stored date text is assigned to DateTimePicker.Value through implicit
                ' string-to-date conversion. When no delivery order was requested, the picker is
                ' set to the 2001-01-01 marker, mirroring what the save methods store.
                If booldo = True Then
                    chkbxComplianceDeliveryOrderRequested.Checked = True
                    dtpComplianceOrderRequested.Value = itemsel.SubItems(8).Text
                Else
                    chkbxComplianceDeliveryOrderRequested.Checked = False
                    dtpComplianceOrderRequested.Value = "2001-01-01"

                End If

                Dim booldoi = CBool(itemsel.SubItems(9).Text)

                If booldoi = True Then
                    chkbxDOIssued.Checked = True
                    dtpComplianceDateDOIssued.Value = itemsel.SubItems(10).Text
                Else
                    chkbxDOIssued.Checked = False
                    dtpComplianceDateDOIssued.Value = "2001-01-01"

                End If

                ' This assignment runs last, so any conversion failure above leaves it unset.
                dtpComDateUpdated.Value = itemsel.SubItems(12).Text

            End If
        Catch ex As Exception
            ' Any cast or date-conversion failure in a cell ends up here. Controls filled before
            ' the failure keep their new values.
            MsgBox("Could not load compliance record: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Creates a new compliance record from the tab's controls using the same field mapping as
    ''' complianceupdateinfo, but calls addcompliance and has no guards for the BL, the status or
    ''' the duty date. The result is shown in lblcomplianceSaveResults. worker.Start is called
    ''' whether or not the add succeeded.
    ''' </summary>
    Private Sub compliancesaveinfo()
        Try
            Dim mycompliance As New trackingcompliance(Nothing, "", Date.MinValue, "", 2, 0, "", Nothing, "", False, Date.MinValue, False, Date.MinValue, False, Nothing, Date.MinValue, Nothing)
            ' Only the first argument, the selected BL ID, comes from form state. Every other
            ' argument is a fixed value.
            Dim myitem As New norrarix(NorrarixID_Compliance, Nothing, "", Nothing, "", 0.0, 0.0, "", "", Nothing, Date.MinValue, False, False, "",
                                         Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)


            With mycompliance
                .complianceofficer = txtComplianceOfficer.Text.ToUpper
                .compliancedate = dtpComplianceDate.Value.Date
                ' Delivery is mapped as Yes→1, No→0 and neither→2, matching the values
                ' fillcompliance reads back.
                If rbDelYes.Checked = True Then
                    .deliveryallowed = 1
                ElseIf rbDelNo.Checked = True Then
                    .deliveryallowed = 0
                Else
                    .deliveryallowed = 2
                End If
                If rbComplianceScan.Checked = True Then
                    .scan = 1
                ElseIf rbComplianceExam.Checked = True Then
                    .scan = 0
                Else
                    .scan = 2
                End If
                ' An empty reason box leaves .reason at the value the constructor gave it, rather
                ' than writing an empty string.
                If txtDeliveryReason.Text.Length <> 0 Then
                    .reason = txtDeliveryReason.Text.ToUpper
                End If
                .myitem = myitem
                .examinationofficer = txtExamOfficer.Text.ToUpper

                .BOEStatus = cboComplianceStatus.Text

                If chkbxComplianceDeliveryOrderRequested.Checked = True Then
                    .DeliveryOrderRequested = True
                    .DateDeliveryOrderRequested = dtpComplianceOrderRequested.Value.Date
                Else
                    .DeliveryOrderRequested = False
                    ' The string is converted implicitly to a date and serves as the "not
                    ' requested" marker. fillcompliance writes the same value back into the picker
                    ' when the box is unchecked.
                    .DateDeliveryOrderRequested = "2001-01-01"
                End If

                If chkbxDOIssued.Checked = True Then
                    .DOIssued = True
                    .DateDOIssued = dtpComplianceDateDOIssued.Value.Date
                Else
                    .DOIssued = False
                    .DateDOIssued = "2001-01-01"

                End If

                ' The time part is dropped, so DateUpdated holds the date only.
                .DateUpdated = Now.Date()

                If rbLowRiskBOE.Checked = True Then
                    .LowRisk = True
                Else
                    .LowRisk = False
                End If

                ' The recorded user is built from myuserid, with a fixed set of flag values.
                .User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

            End With
            ''test whether add was successful
            If mycompliance.addcompliance Then
                lblcomplianceSaveResults.Text = "Save successful"
                loadShipmentAtComplianc()

            Else
                lblcomplianceSaveResults.Text = "Not saved"
            End If
            worker.Start()
        Catch ex As Exception
            lblcomplianceSaveResults.Text = "Not saved"
            MsgBox("Not saved: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the compliance tab back to its defaults. The officer boxes get the placeholder "X", the
    ''' BOE defaults to low risk, and both radio groups are cleared, so a save straight afterwards
    ''' would store 2 for delivery and 2 for scan. FillComplianceStatus is called last to repopulate
    ''' the status list.
    ''' </summary>
    Private Sub compliancecleaner()
        rbLowRiskBOE.Checked = True
        txtComplianceOfficer.Text = "X"
        rbDelNo.Checked = False
        rbDelYes.Checked = False
        rbComplianceExam.Checked = False
        rbComplianceScan.Checked = False
        txtDeliveryReason.Text = ""
        txtExamOfficer.Text = "X"
        rbComplianceScan.Checked = False
        rbComplianceExam.Checked = False
        rbDelYes.Checked = False
        rbDelNo.Checked = False
        dtpComDateUpdated.Value = Now.Date
        chkbxComplianceDeliveryOrderRequested.Checked = False
        chkbxDOIssued.Checked = False
        FillComplianceStatus()


    End Sub
    ''' <summary>
    ''' Clears the tab and disables the compliance panel, so it has to be enabled again before it
    ''' can be edited. The duty-paid and endorsed pickers are reset to today.
    ''' </summary>
    Private Sub btncomplianceCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComplianceCancel.Click

        compliancecleaner()
        pnlComplianceMain.Enabled = False

        dtpDutyPaid.Value = Now.Date
        dtpEndorsed.Value = Now.Date
    End Sub

    ''' <summary>
    ''' Updates the selected BL's compliance record through editcompliance. It stops early when no
    ''' BL is selected or no status is chosen. Compared with compliancesaveinfo, it also sets
    ''' Employee from complEmployeeID.
    ''' </summary>
    Private Sub complianceupdateinfo()
        Try
            ' The ID is compared with Nothing, so a default (unset) value counts as having no BL
            ' selected.
            If NorrarixID_Compliance = Nothing Then
                MsgBox("Please select BL")
                Exit Sub
            End If
            If cboComplianceStatus.Text = "" Then
                MsgBox("Please Select Status")
                Exit Sub
            End If
            Dim mycompliance As New trackingcompliance(Nothing, "", Date.MinValue, "", 2, 0, "", Nothing, "", False, Date.MinValue, False, Date.MinValue, False, Nothing, Date.MinValue, Nothing)
            Dim myitem As New norrarix(NorrarixID_Compliance, Nothing, "", Nothing, "", 0.0, 0.0, "", "", Nothing, Date.MinValue, False, False, "",
                                         Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            With mycompliance
                .complianceofficer = txtComplianceOfficer.Text.ToUpper
                .compliancedate = dtpComplianceDate.Value.Date
                ' These three separate tests give the same mapping as compliancesaveinfo: Yes→1,
                ' No→0, neither→2. If both boxes were somehow checked, the No test runs later and
                ' 0 wins.
                If rbDelYes.Checked = True Then
                    .deliveryallowed = 1

                End If
                If rbDelNo.Checked = True Then
                    .deliveryallowed = 0
                End If
                If rbDelNo.Checked = False And rbDelYes.Checked = False Then
                    .deliveryallowed = 2
                End If
                If rbComplianceScan.Checked = True Then
                    .scan = 1
                ElseIf rbComplianceExam.Checked = True Then
                    .scan = 0
                Else
                    .scan = 2
                End If
                .examinationofficer = txtExamOfficer.Text.ToUpper
                If txtDeliveryReason.Text.Length > 0 Then
                    .reason = txtDeliveryReason.Text.ToUpper
                End If
                .myitem = myitem
                .BOEStatus = cboComplianceStatus.Text

                If chkbxComplianceDeliveryOrderRequested.Checked = True Then
                    .DeliveryOrderRequested = True
                    .DateDeliveryOrderRequested = dtpComplianceOrderRequested.Value.Date
                Else
                    .DeliveryOrderRequested = False
                    .DateDeliveryOrderRequested = "2001-01-01"
                End If
                If chkbxDOIssued.Checked = True Then
                    .DOIssued = True
                    .DateDOIssued = dtpComplianceDateDOIssued.Value.Date
                Else
                    .DOIssued = False
                    .DateDOIssued = "2001-01-01"
                End If

                .DateUpdated = Now.Date()
                If rbLowRiskBOE.Checked = True Then
                    .LowRisk = True
                Else
                    .LowRisk = False
                End If
                .User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                .Employee = New employee(complEmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            End With
            ' This test comes after the object is built but before editcompliance. On the marker
            ' date nothing is written, and neither the pending-list reload nor worker.Start
            ' happens.
            If dateDutyPaid = "01-01-2001" Then
                MsgBox("Duty not registered in system")
                Exit Sub
            End If
            ''test whether add was successful
            If mycompliance.editcompliance Then
                lblcomplianceSaveResults.Text = "Update successful"
                loadShipmentAtComplianc()

            Else
                lblcomplianceSaveResults.Text = "Not updated"
            End If
            ' Called after both a successful and a failed edit, but not after the early exits
            ' above.
            worker.Start()
        Catch ex As Exception
            lblcomplianceSaveResults.Text = "Not updated"
            MsgBox("Not updated: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' F5 reloads the pending list. Up and Down reuse the click handler, so moving through the list
    ''' with the keyboard loads the selected row just as a mouse click does.
    ''' </summary>
    Private Sub lvCompliancePending_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvCompliancePending.KeyUp
        If e.KeyData = Keys.F5 Then
            loadShipmentAtComplianc()
        End If
        ' KeyData includes modifier keys, so Shift+Up or Ctrl+Down do not match and do not load
        ' the row.
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            lvCompliancePending_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' ObjectListView raises this event for each row. The row's model is cast to package, and
    ''' shipments whose norrarix is marked Critical are drawn in red.
    ''' </summary>
    Private Sub lvCompliancePending_FormatRow(ByVal sender As Object, ByVal e As FormatRowEventArgs) Handles lvCompliancePending.FormatRow
        ' The new instance is replaced straight away by the cast model on the next line.
        Dim myPackage As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)

        myPackage = CType(e.Model, package)
        If myPackage.norrarix.Critical = True Then
            e.Item.ForeColor = Color.Red
        End If

    End Sub
    ''' <summary>
    ''' Columns are identified by their AspectName string, so these literals must match the column
    ''' definitions exactly or the colouring silently stops.
    ''' </summary>
    Private Sub lvCompliancePending_FormatCell(ByVal sender As Object, ByVal e As FormatCellEventArgs) Handles lvCompliancePending.FormatCell
        If e.Column.AspectName = "norrarix.ComplianceDaysSpent" Then

            Dim myPackage As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            ''sets the forecolor red if more than one days spent
            myPackage = e.Model
            ' Red only when the value is above 1: 2 days turns red, 1 day does not.
            If myPackage.norrarix.ComplianceDaysSpent > 1 Then
                e.SubItem.ForeColor = Color.Red
            End If
        End If

        If e.Column.AspectName = "norrarix.boe.datedutypaid" Then

            Dim myPackage As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            myPackage = e.Model
            ' A duty-paid date equal to the 2001-01-01 marker is drawn in white. The Date is
            ' compared with the string through implicit conversion.
            If myPackage.norrarix.boe.datedutypaid.Date = "01-01-2001" Then
                e.SubItem.ForeColor = Color.White
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills lvExaminationPending with the packages returned by selectClientPackagesExamination and
    ''' shows the count in lblExamBLs.
    ''' </summary>
    Private Sub loadShipmentExamination()
        Try

            Dim Packages As ArrayList

            ''create new package object just for calling the seletion method
            Dim myPackage As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)

            ''get the packages pending examination
            Packages = myPackage.selectClientPackagesExamination
            ' A Nothing result shows a message but does not exit. SetObjects and the count label
            ' still run afterwards.
            If Packages Is Nothing Then MsgBox("Could not load examination list")
            lvExaminationPending.SetObjects(Packages)

            lblExamBLs.Text = lvExaminationPending.Items.Count & " BLs"
        Catch ex As Exception
            MsgBox("Could not load examination list: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Checks that a BL is selected, then that the billing details are present, then that a status
    ''' is chosen. Only after that does it run CheckUpDateDates, Relupdateinfo, fillRel and
    ''' loadExaminationStatus in that order.
    ''' </summary>
    Private Sub btnRelAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelAdd.Click
        If NorrarixID_Exam = Nothing Then
            MsgBox("Please select BL")
            Exit Sub
        End If
        ' The message appears only when all three are true: ready for billing is checked, the
        ' destination is empty and the release date is still the marker. Missing just the
        ' destination or just the date does not block the update.
        If chkbxExamReadyForBilling.Checked And cboExamDestination.Text = "" And dtpTerminalRelDate.Value = "01-01-2001" Then
            MsgBox("Please Select Destination and Terminal Release Date", vbInformation, "Ready For Billing")
            cboExamDestination.Focus()
            Exit Sub
        End If

        ' A status must be chosen before anything is written. The message asks for remarks, but
        ' the test is on cboExamStatus.
        If cboExamStatus.Text = "" Then
            MsgBox("Please enter your remarks", vbInformation, "Examination Update")
            cboExamStatus.Focus()
            Exit Sub
        End If

        CheckUpDateDates()
        Relupdateinfo()
        fillRel()
        loadExaminationStatus()
    End Sub

End Class
