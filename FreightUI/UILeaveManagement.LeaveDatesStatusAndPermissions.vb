' Handles the leave form's date pickers, approval-state buttons, list clicks and permission
' entries. The date handlers keep the start and end in order and call maxAndAccrued to refresh
' EmployeeAccrued and lblMaxDays. They then recount lblDays with WorkDaysMaternity for maternity
' and sick leave, or WorkDays otherwise, and enable lnkAddLeave only while days plus accrued stay
' within the maximum. Fields such as myStatus, leaveID, pendingLeaveID, the OnLeave values and
' PermissionEmployeeID are shared across handlers. Each action reloads its list afterwards through
' selectPendingLeave1, selectEmployeeOnLeave or selectPermissions. maxAndAccrued must run before
' each day-count check, because that check reads both values it sets.
Imports System.ComponentModel
Imports ComponentFactory.Krypton.Toolkit
Imports LansaVex
Partial Public Class UILeaveManagement
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of cboRelievedBy's selected index, including changes made in code.
    ''' </summary>
    Private Sub cboLeaveApprovedBy_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboRelievedBy.SelectedIndexChanged
        Try
            ' When nothing is selected, the cast gives Nothing and reading employeeid throws; the
            ' Catch then leaves RelieverID with its previous value.
            RelieverID = CType(CType(Me.cboRelievedBy, Windows.Forms.ComboBox).SelectedItem, employee).employeeid
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpLeaveDate_CloseUp(sender As Object, e As EventArgs) Handles dtpLeaveDate.CloseUp
        Try
            ' Running late is pinned to a single day, today, whatever date was picked.
            If Me.cboExcuseType.Text = "RUNNING LATE" Then
                dtpLeaveDate.Value = Today().Date
                dtpLeaveEndDate.Value = dtpLeaveDate.Value
            End If
            ' Moving the end date up to the start raises dtpLeaveEndDate_ValueChanged, which does
            ' the recount and allowance check, so this handler returns instead of repeating them.
            If dtpLeaveEndDate.Value < dtpLeaveDate.Value Then
                dtpLeaveEndDate.Value = dtpLeaveDate.Value
                Exit Sub
            End If
            ' myStatus is cleared before the notes because clearing the notes raises
            ' txtLeaveNotes_TextChanged, which would return early on "APPROVED"; with empty notes
            ' that handler disables lnkAddLeave, and the check below may enable it again.
            myStatus = ""
            txtLeaveNotes.Text = ""

            ' As in the end date's handler: the allowance is refreshed, and maternity and sick
            ' leave are counted in calendar days.
            maxAndAccrued()
            If Me.cboExcuseType.Text = "MATERNITY LEAVE" Or Me.cboExcuseType.Text = "SICK LEAVE" Then
                lblDays.Text = ld.WorkDaysMaternity(Me.dtpLeaveDate.Value.Date, Me.dtpLeaveEndDate.Value.Date, 0, False, "PAID ANNUAL LEAVE", 0)
            Else
                lblDays.Text = ld.WorkDays(Me.dtpLeaveDate.Value.Date, Me.dtpLeaveEndDate.Value.Date, 0, False, "PAID ANNUAL LEAVE", 0)
            End If
            ' Example: 5 requested days plus 18 accrued is 23, above a maximum of 21, so the range
            ' collapses to the start date and saving is disabled; 3 days would give 21 and be
            ' allowed.
            If CInt(Me.lblDays.Text) + EmployeeAccrued > CInt(Me.lblMaxDays.Text) Then
                MsgBox("You dont have that number of days")
                Me.dtpLeaveEndDate.Value = Me.dtpLeaveDate.Value
                lnkAddLeave.Enabled = False
            Else
                lnkAddLeave.Enabled = True
                ' An existing record being edited keeps its "Update" caption, so the save link
                ' still updates rather than adds.
                If Me.lnkAddLeave.Text <> "Update" Then
                    lnkAddLeave.Text = "Save"
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpLeaveEndDate_CloseUp(sender As Object, e As EventArgs) Handles dtpLeaveEndDate.CloseUp
        ' Only these three types get a computed resume date; for any other type dtpResumeDate
        ' keeps its current value.
        If Me.cboExcuseType.Text = "MATERNITY LEAVE" Or Me.cboExcuseType.Text = "SICK LEAVE" Or Me.cboExcuseType.Text = "PAID ANNUAL LEAVE" Then
            Dim lv As New employeeLeave
            dtpResumeDate.Value = lv.CalculateResumeDate(dtpLeaveEndDate.Value.Date)
        End If
        Try
            If Me.cboExcuseType.Text = "RUNNING LATE" Then
                dtpLeaveDate.Value = Today().Date
                dtpLeaveEndDate.Value = dtpLeaveDate.Value
            End If
            ' Here an end before the start drags the start back to the end, the mirror of the
            ' start picker's rule.
            If dtpLeaveEndDate.Value < dtpLeaveDate.Value Then dtpLeaveDate.Value = dtpLeaveEndDate.Value
            ' An end in a later calendar year than the start collapses the range to the start
            ' date, so one request never spans two years.
            If dtpLeaveEndDate.Value.Year > dtpLeaveDate.Value.Year Then dtpLeaveEndDate.Value = dtpLeaveDate.Value
            maxAndAccrued()
            ' Calculate Days for Maternity From calender days
            If Me.cboExcuseType.Text = "MATERNITY LEAVE" Or Me.cboExcuseType.Text = "SICK LEAVE" Then
                lblDays.Text = ld.WorkDaysMaternity(Me.dtpLeaveDate.Value.Date, Me.dtpLeaveEndDate.Value.Date, 0, False, "PAID ANNUAL LEAVE", 0)
            Else
                lblDays.Text = ld.WorkDays(Me.dtpLeaveDate.Value.Date, Me.dtpLeaveEndDate.Value.Date, 0, False, "PAID ANNUAL LEAVE", 0)
            End If
            If CInt(Me.lblDays.Text) + EmployeeAccrued > CInt(Me.lblMaxDays.Text) Then
                MsgBox("You dont have that number of days")
                Me.dtpLeaveEndDate.Value = Me.dtpLeaveDate.Value
                lnkAddLeave.Enabled = False
            Else
                lnkAddLeave.Enabled = True
                If Me.lnkAddLeave.Text <> "Update" Then
                    lnkAddLeave.Text = "Save"
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Notes longer than one character are needed before a non-approved request can be saved.
    ''' </summary>
    Private Sub txtLeaveNotes_TextChanged(sender As Object, e As EventArgs) Handles txtLeaveNotes.TextChanged
        If Me.myStatus = "APPROVED" Then Exit Sub
        If Me.txtLeaveNotes.Text.Length > 1 Then
            ' Saving stays disabled when a positive maximum has been fully used, for example 21
            ' accrued of 21 allowed; a maximum of 0 never blocks it here.
            If CDbl(Me.lblMaxDays.Text) > 0 And Me.EmployeeAccrued = CInt(Me.lblMaxDays.Text) Then
                lnkAddLeave.Enabled = False
            Else
                lnkAddLeave.Enabled = True
            End If
        Else
            lnkAddLeave.Enabled = False
        End If
    End Sub

    Private Sub lnkUnapprove_LinkClicked(sender As Object, e As EventArgs) Handles btnUnApprove.Click
        ' Only the pending leave id and, inside the employee, leaveApproverID carry data; every
        ' other argument is blank, zero or Date.MinValue.
        Dim ul As New employeeLeave(pendingLeaveID, Nothing, 0, Date.MinValue, Date.MinValue, Nothing, "",
            New employee(leaveApproverID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "",
                Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing,
                "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False,
                "", "", "", "", "", False, False),
            Date.MinValue, Date.MinValue, "", "", Nothing, 0, "", Date.MinValue, Nothing)
        If ul.UnApproveLeave Then
            MsgBox("Unapproved")
        End If
        ' The button is disabled and the pending list reloaded whether or not UnApproveLeave
        ' succeeded.
        Me.btnUnApprove.Enabled = False
        selectPendingLeave1()
    End Sub

    Private Sub lnkUnaUTHORIZED_LinkClicked(sender As Object, e As EventArgs) Handles btnUnAuthorize.Click
        ' The approver's employee object sits in a later constructor argument than in the
        ' unapprove handler.
        Dim ul As New employeeLeave(pendingLeaveID, Nothing, 0, Date.MinValue, Date.MinValue, Nothing, "", Nothing,
            Date.MinValue, Date.MinValue, "", "",
            New employee(leaveApproverID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "",
                Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing,
                "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False,
                "", "", "", "", "", False, False),
            0, "", Date.MinValue, Nothing)
        If ul.UnAuthorizeLeave Then
            ' Once unauthorized, the leave's days are removed for its stored dates and employee,
            ' using the delete that matches the counting routine for its type.
            If Me.PendingLeaveType = "MATERNITY LEAVE" Or Me.PendingLeaveType = "SICK LEAVE" Then
                ld.DeleteWorkDaysMaternity(Me.pLeaveDate.Date, Me.pLeaveEndDate.Date, Me.PendingEmployeeID)
            Else
                ld.DeleteWorkDays(Me.pLeaveDate.Date, Me.pLeaveEndDate.Date, Me.PendingEmployeeID)
            End If
            MsgBox("UnAuthorized")
        End If
        Me.btnUnApprove.Enabled = False
        Me.btnUnAuthorize.Visible = False
        selectPendingLeave1()
    End Sub

    Private Sub lnkLeaveTaken_LinkClicked(sender As Object, e As EventArgs) Handles btnLeaveTaken.Click
        Try
            ' Leave can be marked taken only on or after its start date; earlier clicks just show
            ' a message.
            If Now.Date >= pLeaveDate Then
                Dim Lta As New employeeLeave(Me.pendingLeaveID, Nothing, 0, Date.MinValue, Date.MinValue, Nothing, "", Nothing,
                    Date.MinValue, Date.MinValue, "", "", Nothing, 0, "", Date.MinValue, Nothing)
                With Lta
                    If .LeaveTaken Then
                        MsgBox("Noted")

                    End If
                    Me.btnUnApprove.Enabled = False
                    selectPendingLeave1()
                End With
            Else
                MsgBox("Not time yet", , "Leave of Absense")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkLeaveResumed_LinkClicked(sender As Object, e As EventArgs) Handles btnResumed.Click
        ' The record carries OnLeaveID, DaysSpent narrowed to a Short and the chosen resumption
        ' date.
        Dim rs As New employeeLeave(Me.OnLeaveID, Nothing, CShort(Me.DaysSpent), Date.MinValue, Me.dtpResumptionDate.Value.Date,
            Nothing, "", Nothing, Date.MinValue, Date.MinValue, "", "", Nothing, 0, "", Date.MinValue, Nothing)
        If MsgBox("Is the Resumption date correct, any extra days will be added to the calendar?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Resume Date Confirmation") = MsgBoxResult.Yes Then

            ' Unlike the preview counts elsewhere, which pass 0, False, "PAID ANNUAL LEAVE" and 0,
            ' this call passes the real employee, leave type and leave id, running from the start
            ' to the resumption date.
            If OnLeaveType = "MATERNITY LEAVE" Or OnLeaveType = "SICK LEAVE" Then
                ld.WorkDaysMaternity(Me.StartDate, Me.dtpResumptionDate.Value.Date, Me.OnLeaveEmployeeID, False, Me.OnLeaveType, Me.OnLeaveID)
            Else
                ld.WorkDays(Me.StartDate, Me.dtpResumptionDate.Value.Date, Me.OnLeaveEmployeeID, False, Me.OnLeaveType, Me.OnLeaveID)
            End If
            ' LeaveResumed is called only after the days have been counted, and only when the user
            ' confirms.
            If rs.LeaveResumed Then
                MsgBox("Registered")
            End If
            Me.btnUnApprove.Enabled = False
            selectEmployeeOnLeave()
        End If

    End Sub

    Private Sub lnkRefreshOnLeave_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshOnLeave.LinkClicked
        selectEmployeeOnLeave()
    End Sub

    Private Sub lnkRefreshPending_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshPending.LinkClicked
        selectPendingLeave1()
    End Sub

    Private Sub lvOnLeave_Click(sender As Object, e As EventArgs) Handles lvOnLeave.Click
        ' Columns read by position: 6 is the leave id, 8 the type, 7 the employee id, and 1 and 2
        ' the start and end dates, converted from text to the field types.
        With Me.lvOnLeave.SelectedItems.Item(0)
            OnLeaveID = .SubItems(6).Text
            OnLeaveType = .SubItems(8).Text
            OnLeaveEmployeeID = .SubItems(7).Text
            StartDate = .SubItems(1).Text
            EndDate = .SubItems(2).Text
            ' The resumption date starts at the leave's end date and can be changed in
            ' dtpResumptionDate_CloseUp.
            dtpResumptionDate.Value = EndDate
            ' Maternity and sick leave are counted in calendar days, as when the list loads.
            If OnLeaveType = "MATERNITY LEAVE" Or OnLeaveType = "SICK LEAVE" Then
                DaysSpent = ld.WorkDaysMaternity(Me.StartDate, Me.EndDate, 0, False, "PAID ANNUAL LEAVE", 0)
            Else
                DaysSpent = ld.WorkDays(Me.StartDate, Me.EndDate, 0, False, "PAID ANNUAL LEAVE", 0)
            End If
            Me.lblDaysSpent.Text = DaysSpent
        End With
    End Sub

    Private Sub lvPending1_FormatRow(sender As Object, e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvPending1.FormatRow
        Try
            ' Rows whose leave ends today or earlier are drawn in red.
            If CType(e.Model, employeeLeave).LeaveEnd <= Now.Date Then
                e.Item.ForeColor = Color.Red
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills in the field p with the new leave's type, employee and end date and shows its accrued
    ''' and allowed days.
    ''' </summary>
    Private Sub maxAndAccrued()
        ' The type, employee and end date are set on p before the Select calls that follow are
        ' made on it.
        With p
            .ExcuseType = Me.cboExcuseType.Text
            .employee = New employee(employeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "",
                Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing,
                "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False,
                "", "", "", "", "", False, False)
            .LeaveEnd = Me.dtpLeaveEndDate.Value.Date
            ' SelectemployeeAccruedLeaveDays is called twice, once for EmployeeAccrued and again
            ' for the label text.
            EmployeeAccrued = p.SelectemployeeAccruedLeaveDays
            Me.lblExcuseTypeAccrued.Text = Me.cboExcuseType.Text + " :  " + CStr(p.SelectemployeeAccruedLeaveDays) + " days"
            ' The date handlers later parse this label with CInt for the allowance check.
            Me.lblMaxDays.Text = p.SelectAllowedNoOfDays
        End With

    End Sub

    ''' <summary>
    ''' A user pick also raises SelectedIndexChanged, so maxAndAccrued runs twice; only this handler
    ''' resets the caption to "Save".
    ''' </summary>
    Private Sub cboExcuseType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboExcuseType.SelectionChangeCommitted
        Try
            lnkAddLeave.Text = "Save"
            maxAndAccrued()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpResumptionDate_CloseUp(sender As Object, e As EventArgs) Handles dtpResumptionDate.CloseUp
        If OnLeaveType = "MATERNITY LEAVE" Or OnLeaveType = "SICK LEAVE" Then
            ' Recounting from the start to the new resumption date updates the days shown and the
            ' DaysSpent value that the resume click stores.
            DaysSpent = ld.WorkDaysMaternity(Me.StartDate, Me.dtpResumptionDate.Value.Date, 0, False, "PAID ANNUAL LEAVE", 0)
        Else
            DaysSpent = ld.WorkDays(Me.StartDate, Me.dtpResumptionDate.Value.Date, 0, False, "PAID ANNUAL LEAVE", 0)
        End If
        Me.lblDaysSpent.Text = DaysSpent
    End Sub

    Private Sub lnkRefreshApplications_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshApplications.LinkClicked
        selectLeave()
    End Sub

    Private Sub cboExcuseType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboExcuseType.SelectedIndexChanged
        maxAndAccrued()
    End Sub

    Private Sub lnkCancelLeave_LinkClicked_1(sender As Object, e As EventArgs) Handles lnkCancelLeave.LinkClicked
        ' A leaveID of 0 returns the form to new-entry mode, and cmuDeleteExcuseTaken_Opening then
        ' leaves its menu item as it is.
        leaveID = 0
        lnkAddLeave.Text = "Save"
        lnkAddLeave.Enabled = True
        lnkDeleteLeave.Enabled = False
    End Sub

    Private Sub dtpResumeDate_CloseUp(sender As Object, e As EventArgs) Handles dtpResumeDate.CloseUp
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpResumeDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpResumeDate.ValueChanged
    End Sub

    Private Sub dtpLeaveEndDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpLeaveEndDate.ValueChanged
        ' Same steps as the end picker's CloseUp, but without the one-year limit and without
        ' resetting the end date when the allowance is exceeded.
        If Me.cboExcuseType.Text = "MATERNITY LEAVE" Or Me.cboExcuseType.Text = "SICK LEAVE" Or Me.cboExcuseType.Text = "PAID ANNUAL LEAVE" Then
            Dim lv As New employeeLeave
            dtpResumeDate.Value = lv.CalculateResumeDate(dtpLeaveEndDate.Value.Date)
        End If
        Try
            If Me.cboExcuseType.Text = "RUNNING LATE" Then
                dtpLeaveDate.Value = Today().Date
                dtpLeaveEndDate.Value = dtpLeaveDate.Value
            End If
            ' Changing the start here raises dtpLeaveDate_ValueChanged, which acts only for
            ' running late.
            If dtpLeaveDate.Value > dtpLeaveEndDate.Value Then dtpLeaveDate.Value = dtpLeaveEndDate.Value
            maxAndAccrued()
            ' days calculated from calender days
            If Me.cboExcuseType.Text = "MATERNITY LEAVE" Or Me.cboExcuseType.Text = "SICK LEAVE" Then
                lblDays.Text = ld.WorkDaysMaternity(Me.dtpLeaveDate.Value.Date, Me.dtpLeaveEndDate.Value.Date, 0, False, "PAID ANNUAL LEAVE", 0)
            Else
                lblDays.Text = ld.WorkDays(Me.dtpLeaveDate.Value.Date, Me.dtpLeaveEndDate.Value.Date, 0, False, "PAID ANNUAL LEAVE", 0)
            End If

            If CInt(Me.lblDays.Text) + EmployeeAccrued > CInt(Me.lblMaxDays.Text) Then
                MsgBox("You dont have that number of days")
                lnkAddLeave.Enabled = False
            Else
                lnkAddLeave.Enabled = True
                If Me.lnkAddLeave.Text <> "Update" Then
                    lnkAddLeave.Text = "Save"
                End If

            End If
            ' A resumed record can never be saved again, whatever the allowance check decided.
            If Me.myStatus = "RESUMED" Then lnkAddLeave.Enabled = False
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpLeaveDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpLeaveDate.ValueChanged
        ' Setting the value again raises this handler a second time, but that pass assigns the
        ' same values, so no further event follows.
        If Me.cboExcuseType.Text = "RUNNING LATE" Then
            dtpLeaveDate.Value = Today().Date
            dtpLeaveEndDate.Value = dtpLeaveDate.Value
        End If
    End Sub

    Private Sub cboEmployees_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEmployees.SelectedIndexChanged

    End Sub

    Private Sub cboPermissionsEmployees_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboPermissionsEmployees.SelectionChangeCommitted
        Try
            ' The chosen employee is stored for btnSavePermission_Click, and the note and caption
            ' are reset for a fresh entry.
            PermissionEmployeeID = CType(CType(Me.cboPermissionsEmployees, Windows.Forms.ComboBox).SelectedItem, employee).employeeid
            PermisionCleaner()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSavePermission_Click(sender As Object, e As EventArgs) Handles btnSavePermission.Click
        ' Nothing is saved without a permission type and a chosen employee; 0 means none chosen.
        If Me.cboPermissions.Text = "" Or Me.PermissionEmployeeID = 0 Then Exit Sub
        If btnSavePermission.Text = "Save" Then
            addPermission()
        ElseIf btnSavePermission.Text = "Update" Then
            updatePermission()
        End If
        ' After saving, the form returns to "Save" mode and the employee list is reloaded.
        PermisionCleaner()
        loadPermissionEmployees()
    End Sub
    Sub PermisionCleaner()
        btnSavePermission.Text = "Save"
        txtPermisionNote.Text = ""
    End Sub

    Private Sub dtpPermissionDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpPermissionDate.ValueChanged
        ' Future dates are pulled back to today; the reassignment raises this handler again, which
        ' then reloads the permissions a second time.
        If dtpPermissionDate.Value.Date > Now.Date Then Me.dtpPermissionDate.Value = Now.Date
        selectPermissions()
    End Sub

    Private Sub lnkLoadPermissions_LinkClicked(sender As Object, e As EventArgs) Handles lnkLoadPermissions.LinkClicked
        selectPermissions()
    End Sub

    Private Sub DeletePermissionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeletePermissionToolStripMenuItem.Click
        ' Only PermissionID carries data; the record is deleted only after the user confirms.
        Dim dep As New employeeLeave(Me.PermissionID, Nothing, 0, Date.MinValue, Date.MinValue, Nothing, "", Nothing,
            Date.MinValue, Date.MinValue, "", "", Nothing, 0, "", Date.MinValue, Nothing)
        If MsgBox("Are you sure you want to delete the selected Permission?", MsgBoxStyle.Question + vbYesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            dep.deleteemployeeLeavePermission()
            selectPermissions()
        End If
    End Sub

    Private Sub cmuDeleteExcuseTaken_Opening(sender As Object, e As CancelEventArgs) Handles cmuDeleteExcuseTaken.Opening
        ' With no leave selected, the menu item keeps whatever state it had before.
        If leaveID = 0 Then Exit Sub
        ' This first block sets visibility; the next block overrides Enabled.
        If ModMain.HRAuthorizer Or ModMain.DeptHead Or ModMain.GM Then
            tsDeleteExcuseTaken.Visible = True
            tsDeleteExcuseTaken.Enabled = True
        Else
            tsDeleteExcuseTaken.Visible = False
            tsDeleteExcuseTaken.Enabled = False
        End If
        ' And binds tighter than Or, so Hr alone enables the item, while the department head can
        ' delete only a pending record; an HRAuthorizer who meets neither condition sees the item
        ' disabled.
        If ModMain.myEmployeeID = Me.empDeptHeadID And Me.myStatus.ToUpper = "PENDING" Or ModMain.Hr Then
            tsDeleteExcuseTaken.Enabled = True
        Else
            tsDeleteExcuseTaken.Enabled = False
        End If

    End Sub

End Class
