' Records three kinds of tracking data for the house identified by ohid: compliance decisions,
' ship/terminal release and exam dates, and release-to-delivery responses. Each section uses one
' add button whose caption acts as a state (Add, Save, Edit, Update). It also has a fill routine
' that loads rows into a ListView and, when exactly one row exists, copies it back into the
' editors and switches to Edit. Save and update routines copy control values into a new entity and
' call its add or edit method. While a section is in edit mode lvHouseCargo is disabled, and save,
' update or cancel re-enables it. Checkbox handlers keep the shipRelease, termRelease, examStart
' and examEnd fields in step with the UI, and the release-exam routines pass those flags alongside
' the dates.
Imports Stimulsoft.Report
Imports LansaVex
Partial Public Class HouseTracking
    Inherits System.Windows.Forms.Form


    '****************************Compliance****************************
#Region "Methods"
    ''' <summary>
    ''' Builds a new compliance record from the form and inserts it through addcompliance. Each
    ''' radio pair maps to a three-way code: 1 for the yes/scan button, 0 for the no/exam button,
    ''' and 2 when neither is checked, as happens after compliancecleaner.
    ''' </summary>
    Private Sub compliancesaveinfo()
        Try
            Dim eTracking As New trackingcompliance
            Dim eOhouse As New norrarix(ohid)
            With eTracking
                .complianceofficer = txtComplianceOfficer.Text.ToUpper
                .compliancedate = dtpComplianceDate.Value.Date
                If rbDelYes.Checked Then
                    .deliveryallowed = 1
                ElseIf rbDelNo.Checked Then
                    .deliveryallowed = 0
                Else
                    .deliveryallowed = 2
                End If

                If rbScan.Checked Then
                    .scan = 1
                ElseIf rbExam.Checked Then
                    .scan = 0
                Else
                    .scan = 2
                End If
                ' reason is assigned only for non-empty text, so an empty box leaves whatever
                ' value trackingcompliance starts with.
                If txtDeliveryReason.Text.Length <> 0 Then
                    .reason = txtDeliveryReason.Text.ToUpper
                End If
                ' Links the record to the house object created from ohid.
                .myitem = eOhouse
                .examinationofficer = txtExamOfficer.Text.ToUpper
            End With

            If eTracking.addcompliance Then
                lblcomplianceSaveResults.Text = "Save successful"
            Else
                lblcomplianceSaveResults.Text = "Not saved"
            End If
            ' Worker.Start runs on both the success path and the exception path.
            Worker.Start()
        Catch ex As Exception
            lblcomplianceSaveResults.Text = "Not saved: " & ex.Message
            Worker.Start()
        End Try
    End Sub
    ''' <summary>
    ''' Unchecking both buttons of each pair makes the next save or update send code 2 for
    ''' deliveryallowed and scan. The exam officer, reason and compliance date are left as they
    ''' were.
    ''' </summary>
    Private Sub compliancecleaner()
        txtComplianceOfficer.Text = ""
        rbDelNo.Checked = False
        rbDelYes.Checked = False
        rbExam.Checked = False
        rbScan.Checked = False
    End Sub
    ''' <summary>
    ''' Returns the compliance section to Add mode and unlocks the house list; it also resets the
    ''' duty-paid and endorsed pickers to today.
    ''' </summary>
    Private Sub btncomplianceCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnComplianceCancel.Click
        compliancecleaner()
        pnlcomplianceMain.Enabled = False
        btnComplianceAdd.Text = "&Add"
        lvHouseCargo.Enabled = True
        dtpDutyPaid.Value = Now.Date
        dtpEndorsed.Value = Now.Date
    End Sub
    ''' <summary>
    ''' Uses the same field mapping as compliancesaveinfo but calls editcompliance. Only when no
    ''' exception occurs does it return the panel to read-only Edit mode; on an exception the panel
    ''' stays enabled, so the user can correct and retry.
    ''' </summary>
    Private Sub complianceupdateinfo()
        Try
            Dim eTracking As New trackingcompliance
            Dim eOhouse As New norrarix(ohid)
            With eTracking
                .complianceofficer = txtComplianceOfficer.Text.ToUpper
                .compliancedate = dtpComplianceDate.Value.Date
                If rbDelYes.Checked Then
                    .deliveryallowed = 1
                ElseIf rbDelNo.Checked Then
                    .deliveryallowed = 0
                Else
                    .deliveryallowed = 2
                End If
                If rbScan.Checked Then
                    .scan = 1
                ElseIf rbExam.Checked Then
                    .scan = 0
                Else
                    .scan = 2
                End If
                .examinationofficer = txtExamOfficer.Text.ToUpper
                If txtDeliveryReason.Text.Length > 0 Then
                    .reason = txtDeliveryReason.Text.ToUpper
                End If
                .myitem = eOhouse
            End With

            If eTracking.editcompliance Then
                lblcomplianceSaveResults.Text = "Update successful"
            Else
                lblcomplianceSaveResults.Text = "Not updated"
            End If
            Worker.Start()
            btnComplianceAdd.Text = "&Edit"
            pnlcomplianceMain.Enabled = False
            lvHouseCargo.Enabled = True
        Catch ex As Exception
            lblcomplianceSaveResults.Text = "Not updated: " & ex.Message
            Worker.Start()
        End Try
    End Sub

#End Region

#Region "Events"
    '****************************Release****************************
    Private Sub btnRelAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnRelAdd.Click
        ' The caption is the state: Add→Save and Edit→Update enable the panel and lock
        ' lvHouseCargo. Save and Update persist and then reload through fillRel, which sets the
        ' caption to Edit when exactly one row comes back.
        Select Case btnRelAdd.Text
            Case "&Add"
                pnlRelMain.Enabled = True
                btnRelAdd.Text = "&Save"
                btnRelCancel.Text = "&Cancel"
                lvHouseCargo.Enabled = False
            Case "&Edit"
                pnlRelMain.Enabled = True
                btnRelAdd.Text = "&Update"
                btnRelCancel.Text = "&Cancel"
                btnRelCancel.Enabled = True
                lvHouseCargo.Enabled = False
            Case "&Update"
                ' lvHouseCargo is not re-enabled here because Relupdateinfo does it when it
                ' finishes without an exception.
                Relupdateinfo()
                fillRel()
            Case "&Save"
                Relsaveinfo()
                fillRel()
                lvHouseCargo.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Reloads release/exam rows for ohid into lvRel and, for a single row, pushes its values back
    ''' into the checkboxes and pickers.
    ''' </summary>
    Private Sub fillRel()
        Try
            Dim eRelExam As New trackingRelExam
            lvRel.Items.Clear()
            Dim eRelExamArray As ArrayList = eRelExam.selectRelExam(ohid)
            If eRelExamArray IsNot Nothing Then
                For Each Item As trackingRelExam In eRelExamArray
                    ' 01/01/1970 serves as the no-date marker and is shown as NS. Sub-items 5 to 7
                    ' repeat the raw terminal, exam start and exam end values, so the load-back
                    ' below reads real dates rather than NS.
                    Dim lvItem As New ListViewItem(IIf(Item.ShipReleaseDate = "01/01/1970", "NS", Item.ShipReleaseDate).ToString)
                    With lvItem.SubItems
                        .Add(IIf(Item.TerminalReleaseDate = "01/01/1970", "NS", Item.TerminalReleaseDate))
                        .Add(IIf(Item.examStartDate = "01/01/1970", "NS", Item.examStartDate))
                        .Add(IIf(Item.examEndDate = "01/01/1970", "NS", Item.examEndDate))
                        .Add(Item.relNotes)
                        .Add(Item.TerminalReleaseDate)
                        .Add(Item.examStartDate)
                        .Add(Item.examEndDate)
                    End With
                    lvRel.Items.Add(lvItem)
                Next
            End If
            ' Only a single row is loaded into the editors; with zero or several rows the panel
            ' and captions keep their current state.
            If lvRel.Items.Count = 1 Then
                With lvRel.Items(0)
                    dtpShipRelDate.Value = .Text
                    ' Checking the box also raises its CheckedChanged handler, which sets
                    ' shipRelease to True.
                    chkbxShipRelease.Checked = True
                    ' A marker date unchecks the matching box instead of loading the picker, and
                    ' the box's handler clears the related flag.
                    If CDate(.SubItems(5).Text) = "01/01/1970" Then
                        chkbxTerminalRelease.Checked = False
                    Else
                        chkbxTerminalRelease.Checked = True
                        dtpTerminalRelDate.Value = .SubItems(5).Text
                    End If
                    If CDate(.SubItems(6).Text) = "01/01/1970" Then
                        chkbxExamStart.Checked = False
                    Else
                        chkbxExamStart.Checked = True
                        dtpExamStartDate.Value = .SubItems(6).Text
                    End If
                    If CDate(.SubItems(7).Text) = "01/01/1970" Then
                        chkbxEndDate.Checked = False
                    Else
                        chkbxEndDate.Checked = True
                        dtpExamEndDate.Value = .SubItems(7).Text
                    End If

                    txtRelIssues.Text = .SubItems(4).Text
                End With
                pnlRelMain.Enabled = False
                btnRelAdd.Text = "&Edit"
                btnRelCancel.Enabled = False
                ' Release responses can be added only while rbDelNo is unchecked.
                If rbDelNo.Checked = True Then
                    btnReleaseAdd.Enabled = False
                Else
                    btnReleaseAdd.Enabled = True
                End If

            End If

        Catch ex As Exception
            ' On a load failure the list and the notes box are cleared, and the message is shown.
            lvRel.Items.Clear()
            Relcleaner()
            lblRelExamSaveInfo.Text = "Not loaded: " & ex.Message
            Worker.Start()
        End Try
    End Sub
    ''' <summary>
    ''' All four picker dates are copied whatever the checkboxes say. The four flag fields are
    ''' passed to addRelExam alongside them. Only the terminal date is truncated with .Date, so the
    ''' other three keep their time of day.
    ''' </summary>
    Private Sub Relsaveinfo()
        Try
            Dim eRelExam As New trackingRelExam
            Dim eOhouse As New norrarix(ohid)
            With eRelExam
                .ShipReleaseDate = dtpShipRelDate.Value
                .TerminalReleaseDate = dtpTerminalRelDate.Value.Date
                If txtRelIssues.Text.Length <> 0 Then
                    .relNotes = txtRelIssues.Text.ToUpper
                End If
                .myitem = eOhouse
                .examStartDate = dtpExamStartDate.Value
                .examEndDate = dtpExamEndDate.Value
            End With

            ' The flags come from the checkbox handlers and from fillRel's load-back, so they
            ' match what the user sees.
            If eRelExam.addRelExam(shipRelease, termRelease, examStart, examEnd) Then
                lblRelExamSaveInfo.Text = "Save successful"
            Else
                lblRelExamSaveInfo.Text = "Not saved"
            End If
            Worker.Start()
        Catch ex As Exception
            lblRelExamSaveInfo.Text = "Not saved: " & ex.Message
            Worker.Start()
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the notes; checkboxes, flags and pickers keep their values.
    ''' </summary>
    Private Sub Relcleaner()
        txtRelIssues.Text = ""
    End Sub

    ''' <summary>
    ''' Start is reset before end, so the start-date clamp compares against the old end. For
    ''' example, with end 3 Jan and today 5 Jan, start becomes 3 Jan, then end becomes 5 Jan.
    ''' </summary>
    Private Sub btnRelCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnRelCancel.Click
        Relcleaner()
        pnlRelMain.Enabled = False
        btnRelAdd.Text = "&Add"
        lvHouseCargo.Enabled = True
        dtpExamStartDate.Value = Now.Date
        dtpExamEndDate.Value = Now.Date
    End Sub

    ''' <summary>
    ''' Mirrors Relsaveinfo but calls editRelExam with an extra False argument. After success or
    ''' failure it returns to Edit mode and unlocks the house list; on an exception it stays in
    ''' Update.
    ''' </summary>
    Private Sub Relupdateinfo()
        Try
            Dim eRelExam As New trackingRelExam
            Dim eOhouse As New norrarix(ohid)
            With eRelExam
                .ShipReleaseDate = dtpShipRelDate.Value
                .TerminalReleaseDate = dtpTerminalRelDate.Value.Date
                If txtRelIssues.Text.Length <> 0 Then
                    .relNotes = txtRelIssues.Text.ToUpper
                End If
                .myitem = eOhouse
                .examStartDate = dtpExamStartDate.Value
                .examEndDate = dtpExamEndDate.Value
            End With

            If eRelExam.editRelExam(shipRelease, termRelease, examStart, examEnd, False) Then
                lblRelExamSaveInfo.Text = "Update successful"
            Else
                lblRelExamSaveInfo.Text = "Not updated"
            End If
            Worker.Start()
            btnRelAdd.Text = "&Edit"
            pnlRelMain.Enabled = False
            lvHouseCargo.Enabled = True
        Catch ex As Exception
            lblRelExamSaveInfo.Text = "Not updated: " & ex.Message
            Worker.Start()
        End Try
    End Sub

    ''' <summary>
    ''' Keeps shipRelease equal to the checkbox, and the picker is editable only while the box is
    ''' checked.
    ''' </summary>
    Private Sub chkbxShipRelease_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkbxShipRelease.CheckedChanged
        If chkbxShipRelease.Checked = True Then
            shipRelease = True
            dtpShipRelDate.Enabled = True
        Else
            shipRelease = False
            dtpShipRelDate.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checking terminal release also forces ship release on. Unchecking it hides the terminal
    ''' employee panel and resets employID to 0.
    ''' </summary>
    Private Sub chkbxTerminalRelease_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkbxTerminalRelease.CheckedChanged
        If chkbxTerminalRelease.Checked = True Then
            termRelease = True
            dtpTerminalRelDate.Enabled = True
            pnlTerminalEmployee.Visible = True
            If chkbxShipRelease.Checked = False Then
                chkbxShipRelease.Checked = True
            End If
        Else
            termRelease = False
            dtpTerminalRelDate.Enabled = False
            pnlTerminalEmployee.Visible = False
            employID = 0
        End If
    End Sub

    ''' <summary>
    ''' Terminal release cannot precede exam start. With start at 10 Mar, picking 8 Mar snaps to 10
    ''' Mar. The reassignment raises this event again, but the second pass finds nothing to change.
    ''' </summary>
    Private Sub dtpTerminalRelDate_ValueChanged(sender As Object, e As System.EventArgs) Handles dtpTerminalRelDate.ValueChanged
        If dtpTerminalRelDate.Value < dtpExamStartDate.Value Then
            dtpTerminalRelDate.Value = dtpExamStartDate.Value
        End If
    End Sub

    ''' <summary>
    ''' Exam start cannot be after exam end. Only start changes are checked; moving end earlier does
    ''' not re-clamp start.
    ''' </summary>
    Private Sub dtpExamStartDate_ValueChanged(sender As Object, e As System.EventArgs) Handles dtpExamStartDate.ValueChanged
        If dtpExamStartDate.Value > dtpExamEndDate.Value Then
            dtpExamStartDate.Value = dtpExamEndDate.Value
        End If
    End Sub

    ''' <summary>
    ''' examStart mirrors the checkbox that fillRel sets from the loaded row.
    ''' </summary>
    Private Sub chkbxExamStart_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkbxExamStart.CheckedChanged
        If chkbxExamStart.Checked = True Then
            dtpExamStartDate.Enabled = True
            examStart = True
        Else
            dtpExamStartDate.Enabled = False
            examStart = False
        End If
    End Sub

    ''' <summary>
    ''' examEnd mirrors the checkbox that fillRel sets from the loaded row.
    ''' </summary>
    Private Sub chkbxEndDate_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkbxEndDate.CheckedChanged
        If chkbxEndDate.Checked = True Then
            dtpExamEndDate.Enabled = True
            examEnd = True
        Else
            dtpExamEndDate.Enabled = False
            examEnd = False

        End If
    End Sub

    '****************************Release Response *****************************

    Private Sub btnReleaseAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnReleaseAdd.Click
        ' Uses the same caption-driven states as btnRelAdd_Click, but for the release response
        ' panel, reloading through fillRelease.
        Select Case btnReleaseAdd.Text
            Case "&Add"
                pnlReleaseMain.Enabled = True
                btnReleaseAdd.Text = "&Save"
                btnReleaseCancel.Text = "&Cancel"
                lvHouseCargo.Enabled = False
            Case "&Edit"
                pnlReleaseMain.Enabled = True
                btnReleaseAdd.Text = "&Update"
                btnReleaseCancel.Text = "&Cancel"
                lvHouseCargo.Enabled = False
            Case "&Update"
                Releaseupdateinfo()
                fillRelease()
            Case "&Save"
                Releasesaveinfo()
                fillRelease()
                lvHouseCargo.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Reloads release responses for ohid into lvRelease and, for a single row, loads its released
    ''' and delivered values back into the editors.
    ''' </summary>
    Private Sub fillRelease()
        Try
            Dim eRelease As New trackingrelease
            lvRelease.Items.Clear()
            Dim eReleaseArray As ArrayList = eRelease.selecttrackingrelease(ohid)
            If eReleaseArray IsNot Nothing Then
                For Each Item As trackingrelease In eReleaseArray
                    Dim lvItem As New ListViewItem(Item.releasedate)
                    With lvItem.SubItems
                        .Add(Item.delivered)
                        ' 01/01/0001 is the value of an unset Date; it is shown as Not Received.
                        .Add(IIf(Item.datedelivered = "01/01/0001", "Not Received", Item.datedelivered))
                    End With
                    lvRelease.Items.Add(lvItem)
                Next
            End If
            If lvRelease.Items.Count = 1 Then
                With lvRelease.Items(0)
                    ' Sub-item 1 holds the delivered flag as text, so a "False" row unchecks the
                    ' box and leaves the delivered picker alone.
                    dtpDateReleased.Value = .Text
                    If .SubItems(1).Text = False Then
                        chkbxDelivered.Checked = False
                    Else
                        chkbxDelivered.Checked = True
                        dtpDateDelivered.Value = .SubItems(2).Text
                    End If
                End With
                ' Switches to Edit mode after a single-row load.
                pnlReleaseMain.Enabled = False
                btnReleaseAdd.Text = "&Edit"
                btnReleaseCancel.Text = "&Cancel"
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Inserts a release response. The delivered date is set only when the box is checked;
    ''' otherwise it is assigned Nothing and delivered is False. On success or failure
    ''' Releasecleaner then resets the editors. An exception instead shows a message box and skips
    ''' Worker.Start.
    ''' </summary>
    Private Sub Releasesaveinfo()
        Try
            Dim eRelease As New trackingrelease
            Dim eOhouse As New norrarix(ohid)
            With eRelease
                .releasedate = dtpDateReleased.Value.Date
                .releaseitem = eOhouse
                If chkbxDelivered.Checked = True Then
                    .datedelivered = dtpDateDelivered.Value.Date
                    .delivered = True
                Else
                    .datedelivered = Nothing
                    .delivered = False
                End If
            End With

            If eRelease.addtrackingrelease Then
                lblReleaseSaveResults.Text = "Save successful"
            Else
                lblReleaseSaveResults.Text = "Not saved"
            End If
            Worker.Start()
            Releasecleaner()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Release")
        End Try
    End Sub
    ''' <summary>
    ''' Resets the delivered box and both pickers to today; the delivered box's own handlers are not
    ''' shown here.
    ''' </summary>
    Private Sub Releasecleaner()
        chkbxDelivered.Checked = False
        dtpDateDelivered.Value = Now.Date
        dtpDateReleased.Value = Now.Date
    End Sub
    ''' <summary>
    ''' Returns the release response section to Add mode and unlocks the house list.
    ''' </summary>
    Private Sub btnReleaseCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnReleaseCancel.Click
        Releasecleaner()
        pnlReleaseMain.Enabled = False
        btnReleaseAdd.Text = "&Add"
        lvHouseCargo.Enabled = True
        dtpDateReleased.Value = Now.Date
        dtpDateDelivered.Value = Now.Date
    End Sub
#End Region
End Class
