' Drives the house tracking tabs of a shipment form. Clicking a house cargo row refills the IDF,
' FCVR, BOE, compliance and release lists in a chain, where each later list loads only if the
' earlier one has rows. Clicking a BOE, compliance or release row copies its columns into the edit
' controls and locks that panel in Edit mode. Search and bill-of-lading selection set the shared
' fields hseBL, omid and ohid, which the save, tracking and team-member calls later use. Date
' pickers check date order when they close, and the Worker timer blanks the save messages after a
' save.
Imports LansaVex
Imports System
Imports System.Data.SqlClient
Imports System.Deployment.Application
Imports System.Text.RegularExpressions

Partial Public Class HouseTracking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a tracking release from the release panel and saves it with edittrackingrelease. Its
    ''' release item is a norrarix that carries only the current ohid; the other constructor
    ''' arguments are empty defaults. Whatever the save result, Worker starts so the message clears
    ''' later, and the panel returns to locked Edit mode with the cargo list enabled again.
    ''' </summary>
    Private Sub Releaseupdateinfo()
        Try
            Dim trl As New trackingrelease(Nothing, False, Nothing, Nothing, False, Nothing, "", False, Nothing, False, False, False, "", "", "", False, Nothing, Nothing, "", Nothing, CDec(0), CDec(0), CDec(0), Nothing, "", Nothing)
            Dim ohs As New norrarix(ohid, Nothing, "", Nothing, "", CDec(0), CDec(0), "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            With trl
                .releasedate = dtpDateReleased.Value.Date
                .releaseitem = ohs
                ' With delivered unchecked, the delivered date is sent as Nothing rather than the
                ' picker's value.
                If chkbxDelivered.Checked = True Then
                    .datedelivered = dtpDateDelivered.Value.Date
                    .delivered = True
                Else
                    .datedelivered = Nothing
                    .delivered = False
                End If
            End With

            If trl.edittrackingrelease Then
                lblReleaseSaveResults.Text = "Update successful"
            Else
                lblReleaseSaveResults.Text = "Not updated"
            End If
            ' Worker_Tick blanks the message and stops the timer, so the result shows for one
            ' timer interval.
            Worker.Start()
            btnReleaseAdd.Text = "&Edit"
            pnlReleaseMain.Enabled = False
            lvHouseCargo.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Release")
        End Try
    End Sub
    ''' <summary>
    ''' Checks the delivered date against the release date and today, in that order. Example:
    ''' released on the 10th and delivered set to the 8th gives a message and resets the date to
    ''' today. A date after the 10th and not in the future ticks Delivered automatically. The 10th
    ''' itself asks the user. Because the future check comes first, a future date never ticks the
    ''' box. Errors are swallowed.
    ''' </summary>
    Private Sub dtpdatedelivered_CloseUp(sender As Object, e As EventArgs) Handles dtpDateDelivered.CloseUp
        Try
            If dtpDateDelivered.Value.Date < dtpDateReleased.Value.Date Then
                MsgBox("Date delivered cannot come before date released", MsgBoxStyle.Information, "Release Dates")
                dtpDateDelivered.Value = Now.Date
            ElseIf dtpDateDelivered.Value.Date > Now.Date Then
                MsgBox("Delivery date cannot be in the future", MsgBoxStyle.Information, "Delivery Date")
                dtpDateDelivered.Value = Now

            ElseIf dtpDateDelivered.Value.Date > dtpDateReleased.Value.Date Then
                chkbxDelivered.Checked = True
            ElseIf dtpDateReleased.Value.Date = dtpDateDelivered.Value.Date Then
                'ask if they want to say it has been delivered
                If MsgBox("Released and delivered same day?", vbYesNo, "Delivery Date") = MsgBoxResult.Yes Then
                    chkbxDelivered.Checked = True
                Else
                    chkbxDelivered.Checked = False
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the save result labels of all six tabs, then stops itself, so each Worker.Start gives
    ''' one clearing.
    ''' </summary>
    Private Sub Worker_Tick(sender As Object, e As EventArgs) Handles Worker.Tick
        lblSaveResults.Text = ""
        lblfcvrsaveResults.Text = ""
        lblBOESaveResults.Text = ""
        lblcomplianceSaveResults.Text = ""
        lblRelExamSaveInfo.Text = ""
        lblReleaseSaveResults.Text = ""
        Worker.Stop()
    End Sub

    ''' <summary>
    ''' A category containing "veh", "person" or "household", in any case, disables btnAdd. For
    ''' example "Household Goods" lowers to "household goods" and matches. The lists are refilled
    ''' whatever the category, and exceptions are swallowed silently.
    ''' </summary>
    Private Sub lvHouseCargo_Click(sender As Object, e As EventArgs) Handles lvHouseCargo.Click
        Try
            If itemcat.ToLower.Contains("veh") = True Or itemcat.ToLower.Contains("person") = True Or itemcat.ToLower.Contains("household") Then
                btnAdd.Enabled = False
            Else

                fillidf()
                If lvIDF.Items.Count > 0 Then
                    btnFCVRAdd.Enabled = True
                    fillfcvr()
                End If
            End If
            fillidf()
            fillfcvr()
            fillBOE()
            ' With no BOE rows, the BOE fields and compliance list are cleared so nothing from the
            ' previous cargo item remains.
            If lvBOE.Items.Count = 0 Then
                txtBOE.Text = ""
                chkbxDutyPaid.Checked = False
                lvCompliance.Items.Clear()
            End If
            ' Compliance loads only when BOE rows exist, and release only when compliance rows
            ' exist, so the release button needs both earlier steps.
            If lvBOE.Items.Count > 0 Then
                btnComplianceAdd.Enabled = True
                fillcompliance()
            End If
            If lvCompliance.Items.Count > 0 Then
                btnReleaseAdd.Enabled = True
                fillRelease()
            End If

            lblInspection.Text = itemcat
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The reason box is shown only while "No" is selected.
    ''' </summary>
    Private Sub rbDelNo_CheckedChanged(sender As Object, e As EventArgs) Handles rbDelNo.CheckedChanged
        If rbDelNo.Checked = True Then
            txtDeliveryReason.Visible = True
        Else
            txtDeliveryReason.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Lists the master tracking events as status and date rows. Only omid comes from form state;
    ''' the house id passed in is 0. Any exception leaves the list as it is, without a message.
    ''' </summary>
    Private Sub loadmasterstatus()
        Try
            Dim trck As New norrarixtracking(0, Nothing, "", "", Nothing, "", "", 1, Nothing, Nothing)

            ' This local ohid hides the form field of the same name inside this method, so the
            ' field is not changed.
            Dim ohid As New norrarix(0, Nothing, "", New OceanMaster(omid, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, CDec(0), CDec(0), Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), "", CDec(0), CDec(0), "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            trck.norrarix = ohid

            Dim arr = trck.selectoceanmastertracking
            For Each n As norrarixtracking In arr
                Dim lvi As New ListViewItem(n.eventstatus)
                lvi.SubItems.Add(n.trackingdate)
                lvMasterTrack.Items.Add(lvi)
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, builds an OceanMaster from the number in lblMasterID. Text that is not a
    ''' number makes CInt throw, and the exception message is shown. Only a return of 1 from
    ''' resetmastertracking clears the list; any other value shows "Error".
    ''' </summary>
    Private Sub lnkMasterReset_LinkClicked(sender As Object, e As EventArgs) Handles lnkMasterReset.LinkClicked
        Try
            If MsgBox("This will delete all master tracking information, do you want to continue?", vbYesNo, "Reset Master Tracking") = MsgBoxResult.Yes Then
                Dim om As New OceanMaster(CInt(lblMasterID.Text), Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, CDec(0), CDec(0), Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                If om.resetmastertracking = 1 Then
                    lvMasterTrack.Items.Clear()
                Else
                    MsgBox("Error", vbInformation, "Error")
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Reset Master Tracking")
        End Try
    End Sub

    ''' <summary>
    ''' Expects column 0 to hold the BOE number and column 1 the endorsed date. Column 2 holds
    ''' either the literal "Duty Not Paid" or a duty-paid date, which CDate parses. The panel is
    ''' then locked for Edit.
    ''' </summary>
    Private Sub lvBOE_Click(sender As Object, e As EventArgs) Handles lvBOE.Click
        Dim itm As ListViewItem = lvBOE.SelectedItems(0)
        txtBOE.Text = itm.Text
        dtpEndorsed.Value = CDate(itm.SubItems(1).Text)
        'checkbox for duty paid 
        If itm.SubItems(2).Text = "Duty Not Paid" Then
            chkbxDutyPaid.Checked = False
        Else
            chkbxDutyPaid.Checked = True
            dtpDutyPaid.Value = CDate(itm.SubItems(2).Text)
        End If
        itm = Nothing
        pnlBOEMain.Enabled = False
        btnBOEAdd.Text = "&Edit"
        btnBOECancel.Text = "&Cancel"
    End Sub

    Private Sub lvHouseCargo_KeyUp(sender As Object, e As KeyEventArgs) Handles lvHouseCargo.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvHouseCargo_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Column layout: 0 compliance date, 1 officer, 2 delivery flag, 3 exam officer, 4 scan flag, 5
    ''' outstanding conditions.
    ''' </summary>
    Private Sub lvCompliance_Click(sender As Object, e As EventArgs) Handles lvCompliance.Click
        Dim itm As ListViewItem = lvCompliance.SelectedItems(0)
        dtpComplianceDate.Value = CDate(itm.Text)

        'getting of delvery is yes or no
        txtComplianceOfficer.Text = itm.SubItems(1).Text
        'something that checks whether you have been cleared or not with a checkbox
        If itm.SubItems(2).Text = 1 Then
            rbDelYes.Checked = True
        ElseIf itm.SubItems(2).Text = 0 Then
            rbDelNo.Checked = True
            'getting of conditions still to be met if no
            txtDeliveryReason.Text = itm.SubItems(5).Text
        End If
        'getting fo scan or examination
        If itm.SubItems(4).Text = 1 Then
            rbScan.Checked = True
        ElseIf itm.SubItems(4).Text = 0 Then
            rbExam.Checked = True
        End If


        txtExamOfficer.Text = itm.SubItems(3).Text
        txtDeliveryReason.Text = itm.SubItems(5).Text

        itm = Nothing

        ' Release entry is allowed only when compliance says the cargo may be delivered.
        If rbDelNo.Checked = True Then
            btnReleaseAdd.Enabled = False
        Else
            btnReleaseAdd.Enabled = True
        End If
        pnlComplianceMain.Enabled = False
        btnComplianceAdd.Text = "&Edit"
        btnComplianceCancel.Text = "&Cancel"
    End Sub

    ''' <summary>
    ''' Column 1 must be text that CBool accepts, such as "True". Column 2 is read as the delivered
    ''' date only when column 1 is true.
    ''' </summary>
    Private Sub lvRelease_Click(sender As Object, e As EventArgs) Handles lvRelease.Click
        Dim itm As ListViewItem = lvRelease.SelectedItems(0)
        dtpDateReleased.Value = CDate(itm.Text)

        If CBool(itm.SubItems(1).Text) = False Then
            chkbxDelivered.Checked = False
        Else
            chkbxDelivered.Checked = True
            dtpDateDelivered.Value = CDate(itm.SubItems(2).Text)
        End If
        itm = Nothing
        pnlReleaseMain.Enabled = False
        btnReleaseAdd.Text = "&Edit"
        btnReleaseCancel.Text = "&Cancel"
    End Sub

    ''' <summary>
    ''' A shipping line date later than the terminal date is pulled back to it. Example: ship date
    ''' on the 12th and terminal date on the 10th sets the ship date to the 10th.
    ''' </summary>
    Private Sub dtpTerminalRelDate_CloseUp(sender As Object, e As EventArgs) Handles dtpTerminalRelDate.CloseUp

        Try
            If dtpShipRelDate.Value.Date > dtpTerminalRelDate.Value.Date Then
                MsgBox("Shippingline Release Date should be before Terminal Release Date", MsgBoxStyle.Information, "Dates")
                dtpShipRelDate.Value = dtpTerminalRelDate.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A start date after the end date is first pulled to the end date. That makes the dates equal,
    ''' so the same-day prompt always follows. Example: start on the 15th and end on the 14th moves
    ''' the start to the 14th, then asks. Both answers copy the end value, time included, into the
    ''' start date.
    ''' </summary>
    Private Sub dtpExamEndDate_CloseUp(sender As Object, e As ComponentFactory.Krypton.Toolkit.DateTimePickerCloseArgs) Handles dtpExamEndDate.CloseUp
        'one thing you are trying to achieve here is making sure that on the same day a consignmemt is scanned or examined, exam start date should equal the date of exam end 
        'means that its not started with examination or scan and then passsed ovr since its fnished on the same day, its a one day thing
        If dtpExamStartDate.Value.Date > dtpExamEndDate.Value.Date Then
            MsgBox("Exam Start Date should be before End Date", MsgBoxStyle.Information, "Dates")
            dtpExamStartDate.Value = dtpExamEndDate.Value
        End If
        'condition for same day
        If dtpExamStartDate.Value.Date = dtpExamEndDate.Value.Date Then
            If MsgBox("Same day Examination or Scan?", vbYesNo, "Examination / Scan") = MsgBoxResult.Yes Then
                dtpExamStartDate.Value = dtpExamEndDate.Value
            Else
                dtpExamStartDate.Value = dtpExamEndDate.Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Compares the full values, time included, while the end picker compares dates only. A later
    ''' start pushes the end forward to match it.
    ''' </summary>
    Private Sub dtpExamStartDate_CloseUp(sender As Object, e As ComponentFactory.Krypton.Toolkit.DateTimePickerCloseArgs) Handles dtpExamStartDate.CloseUp
        'this only changes end dayte to match start date not for same day situation
        If dtpExamStartDate.Value > dtpExamEndDate.Value Then
            dtpExamEndDate.Value = dtpExamStartDate.Value
        End If
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            Dim hse As New norrarix(0, Nothing, "", Nothing, "", CDec(0), CDec(0), "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            ' hseBL is set before the lookup, so after a failed lookup it holds the new text while
            ' omid and ohid keep their old values.
            hseBL = txtBL.Text
            hse = hse.selectHouseByHseLading(txtBL.Text)
            ' omid comes from the house's ocean master and ohid from the house itself. Later calls
            ' that build objects from these fields use them.
            omid = hse.oceanmaster.oceanmasterid
            ohid = hse.norrarixid
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Search")
            Exit Sub
        End Try
        ' This sits outside the Try and runs only after a successful lookup, so omid and ohid
        ' match the new text in hseBL.
        loadItems()
    End Sub
    ''' <summary>
    ''' When checked, fills the combo with loademployees; when unchecked, with
    ''' loadNorrarixEmployees, passing the current ohid.
    ''' </summary>
    Private Sub chkbxAllEmployees_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAllEmployees.CheckedChanged
        If chkbxAllEmployees.Checked Then
            ld.loademployees(cboTeammemberPnl)
        Else
            ld.loadNorrarixEmployees(cboTeammemberPnl, ohid)
        End If
    End Sub
    ''' <summary>
    ''' Builds a team member that ties employee employID to the norrarix with the current ohid and
    ''' to the user myuserid. It then calls addteammemberAtTask with an empty string. Failures are
    ''' swallowed without a message.
    ''' </summary>
    Private Sub RegisterTeamMember()
        Try
            Dim member As New teammember(0, New employee(employID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), Nothing, New norrarix(ohid, Nothing, "", Nothing, "", CDec(0), CDec(0), "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, Nothing, "", 0)
            member.addteammemberAtTask("")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Stores the selected employee's id. Registration happens only in all-employees mode. An item
    ''' that is not an employee makes DirectCast throw, and that is swallowed.
    ''' </summary>
    Private Sub StiComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTeammemberPnl.SelectedIndexChanged
        Try
            employID = DirectCast(cboTeammemberPnl.SelectedItem, employee).employeeid
            If chkbxAllEmployees.Checked = True Then
                RegisterTeamMember()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads hseBL after the modal UICurrentShipment closes; only a non-empty value continues. If
    ''' hseBL is Nothing, .Length throws and the exception is swallowed.
    ''' </summary>
    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click
        Try
            UICurrentShipment.ShowDialog()

            If hseBL.Length > 0 Then
                Dim tt As New norrarix(0, Nothing, "", Nothing, "", CDec(0), CDec(0), "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                tt = tt.selectHouseByHseLading(hseBL)
                txtBL.Text = hseBL
                ' PerformClick runs btnSearch_Click, which looks up the same bill again, sets omid
                ' and ohid, and loads the items. The line after it then sets ohid again from this
                ' method's own lookup.
                btnSearch.PerformClick()
                ohid = tt.norrarixid
                'load employees selected
                ld.loadNorrarixEmployees(cboTeammemberPnl, ohid)
                ' Shows the bill of lading and consignee name. If the lookup returned no
                ' consignee, the exception is swallowed.
                lblShipDetails.Text = tt.billoflading & " - " & tt.consignee.name
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
