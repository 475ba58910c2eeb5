' Fills the leave, permission, pending and on-leave lists of the leave management form, and runs
' the approval steps from those lists. The select methods load records through employeeLeave
' queries. Some add ListViewItems whose subitem positions the click handlers later read back by
' index; others bind with SetObjects. Click and KeyUp handlers copy the selected row into form
' fields such as leaveID, pendingLeaveID and pendingStatus, and show or enable buttons by status.
' The delete, approve and authorize handlers then act on those fields, so a row has to be selected
' before they run.
Imports LansaVex

Partial Public Class UILeaveManagement
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds an employeeLeave from the permission controls plus the PermissionID and
    ''' PermissionEmployeeID fields, which an earlier selection must have set, and saves it through
    ''' editemployeePermissions; on success the permission list for the picked day is reloaded.
    ''' </summary>
    Private Sub updatePermission()
        Try
            Dim leave As New employeeLeave
            leave.LeaveDate = dtpPermissionDate.Value.Date
            leave.Notes = txtPermisionNote.Text
            leave.employee = New employee(PermissionEmployeeID)
            leave.userdetail = New User(myuserid)
            leave.ExcuseType = cboPermissions.Text
            leave.EmployeeLeaveID = PermissionID
            ' The button goes back to "Save" only on a successful edit. Failures show a message and
            ' leave the form unchanged.
            If leave.editemployeePermissions Then
                selectPermissions()
                btnSavePermission.Text = "Save"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the selected employee's leave history into lvEmployeeLeave. leaveID is reset to 0 so
    ''' the excuse-taken delete exits until a row is clicked again. The subitems are added in a
    ''' fixed order (1 start, 2 end, 3 user and stamp, 4 days, 5 status, 6 ID, 7 notes, 8 contact, 9
    ''' reliever), and lvEmployeeLeave_Click reads them back by those indices.
    ''' </summary>
    Private Sub selectLeave()
        Try
            Dim days As Decimal = 0
            Dim leave As New employeeLeave(0, New employee(employeeID))
            leaveID = 0
            _ar = leave.selectemployeeLeave
            lvEmployeeLeave.Items.Clear()
            For Each obj As employeeLeave In _ar
                Dim itm As ListViewItem = New ListViewItem(obj.ExcuseType)
                With itm.SubItems
                    ' These formatted date strings are later assigned back to the date pickers by
                    ' the click handler, so a format change affects how that text converts back to
                    ' a date.
                    .Add(obj.LeaveDate.ToString("dd . MMM . yy"))
                    .Add(obj.LeaveEnd.ToString("dd . MMM . yy"))
                    .Add(obj.userdetail.name & " - " & obj.DateStamp.ToString("dd . MMM . yy | H:mm"))
                    .Add(obj.noOfDays)
                    .Add(obj.Status)
                    .Add(obj.EmployeeLeaveID)
                    .Add(obj.Notes)
                    .Add(obj.ContactNumber)
                    .Add(obj.EmployeeReliever.CompleteName)
                End With

                ' Only leave that starts and ends in the current year is added to days, so leave
                ' crossing the new year counts nothing; for example, 28 Dec to 3 Jan adds zero.
                If obj.LeaveDate.Year = Now.Year And obj.LeaveEnd.Year = Now.Year Then
                    Dim o As Integer = obj.noOfDays
                    days = days + o
                End If
                ' dysUsed is not reset in this method, so its value after the loop depends on what
                ' it held before the call.
                If obj.Status = "RESUMED" Then
                    dysUsed = dysUsed + obj.noOfDays
                End If
                lvEmployeeLeave.Items.Add(itm)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Queries permissions for the day in dtpPermissionDate, passing no employee, and binds the
    ''' result with SetObjects.
    ''' </summary>
    Private Sub selectPermissions()
        Try
            Dim leave As New employeeLeave(0, Nothing, 0, dtpPermissionDate.Value.Date)

            _ar = leave.selectemployeePermissions
            lvPermissions.SetObjects(_ar)


        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills lvPending with the first column as "name ( department )". The dates are added with
    ''' their default string form, which lvPending_Click turns back into a date with CDate.
    ''' </summary>
    Private Sub selectPendingLeave()
        Try
            Dim days As Decimal = 0
            Dim pleave As New employeeLeave
            _ar = pleave.SelectemployeeLeavePending
            lvPending.Items.Clear()
            For Each obj As employeeLeave In _ar
                Dim itm As ListViewItem

                itm = New ListViewItem(obj.employee.CompleteName & " ( " & obj.employee.Dept.name & " )")
                With itm.SubItems
                    .Add(obj.LeaveDate)
                    .Add(obj.LeaveEnd)
                    .Add(obj.Notes)
                    .Add(obj.noOfDays)
                    .Add(obj.approvedBy.Fullname)
                    .Add(obj.Status)
                    .Add(obj.ExcuseType)
                    .Add(obj.EmployeeLeaveID)
                End With

                lvPending.Items.Add(itm)
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Runs the same pending query, but with a User built from myuserid, and binds the result to
    ''' lvPending1; the approve and authorize handlers refresh this list rather than lvPending.
    ''' </summary>
    Private Sub selectPendingLeave1()
        Try
            Dim days As Decimal = 0
            Dim pleave As New employeeLeave(0, Nothing, 0, Nothing, Nothing, New User(myuserid))
            _ar = pleave.SelectemployeeLeavePending
            lvPending1.SetObjects(_ar)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills lvOnLeave and shows the row count in lblTotalOnLeave. Column 3 holds the result of
    ''' ld.WorkDaysMaternity for maternity or sick leave and of ld.WorkDays otherwise, from today to
    ''' the leave end, with 0 passed for the employee and leave IDs.
    ''' </summary>
    Private Sub selectEmployeeOnLeave()
        Try
            Dim ct As Integer = 0

            Dim vleave As New employeeLeave
            _ar = vleave.SelectemployeeOnLeave
            lvOnLeave.Items.Clear()
            For Each obj As employeeLeave In _ar
                Dim itm As ListViewItem

                itm = New ListViewItem(obj.employee.CompleteName & " ( " & obj.employee.Dept.name & " )")
                With itm.SubItems
                    .Add(obj.LeaveDate)
                    .Add(obj.LeaveEnd.ToString("ddd dd MMM yyyy"))
                    If obj.ExcuseType = "MATERNITY LEAVE" Or obj.ExcuseType = "SICK LEAVE" Then
                        .Add(ld.WorkDaysMaternity(Today.Date, obj.LeaveEnd, 0, False, "PAID ANNUAL LEAVE", 0))
                    Else
                        .Add(ld.WorkDays(Today.Date, obj.LeaveEnd, 0, False, "PAID ANNUAL LEAVE", 0))
                    End If

                    .Add(obj.ExcuseType)
                    .Add(obj.Notes)
                    .Add(obj.EmployeeLeaveID)

                    .Add(obj.employee.employeeid)
                    ' The excuse type is added twice, at subitems 4 and 8; the single-row read
                    ' below uses index 8.
                    .Add(obj.ExcuseType)
                End With

                lvOnLeave.Items.Add(itm)
                ct += 1
            Next

            lblTotalOnLeave.Text = ct

            ' The On-leave fields are filled only when exactly one row is listed; with zero or
            ' several rows, OnLeaveID, StartDate and the others keep their earlier values.
            If lvOnLeave.Items.Count = 1 Then
                Dim myItem As ListViewItem = lvOnLeave.Items(0)

                ' Reads back by subitem index: 1 start, 2 end, 8 excuse type, 6 leave ID, 7
                ' employee ID. Changing the subitem order above shifts these.
                OnLeaveID = CInt(myItem.SubItems.Item(6).Text)
                OnLeaveType = myItem.SubItems.Item(8).Text
                OnLeaveEmployeeID = CInt(myItem.SubItems.Item(7).Text)
                ' Subitem 1 holds LeaveDate in its default form and subitem 2 uses "ddd dd MMM
                ' yyyy". Both go through CDate, so both depend on the current culture parsing
                ' them.
                StartDate = CDate(myItem.SubItems.Item(1).Text)
                EndDate = CDate(myItem.SubItems.Item(2).Text)
                If OnLeaveType = "MATERNITY LEAVE" Or OnLeaveType = "SICK LEAVE" Then
                    DaysSpent = ld.WorkDaysMaternity(StartDate, EndDate, 0, False, "PAID ANNUAL LEAVE", 0)
                Else
                    DaysSpent = ld.WorkDays(StartDate, EndDate, 0, False, "PAID ANNUAL LEAVE", 0)

                End If
                lblDaysSpent.Text = DaysSpent
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies the selected history row into the editing controls and sets leaveID and myStatus,
    ''' then sets the link states. With no selection, SelectedItems(0) throws and the catch leaves
    ''' the controls as they were.
    ''' </summary>
    Private Sub lvEmployeeLeave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvEmployeeLeave.Click
        Try

            Dim objView As ListViewItem = lvEmployeeLeave.SelectedItems(0)
            cboExcuseType.Text = objView.Text
            dtpLeaveDate.Value = objView.SubItems(1).Text
            dtpLeaveEndDate.Value = objView.SubItems(2).Text
            lblDays.Text = objView.SubItems(4).Text

            leaveID = CInt(objView.SubItems(6).Text)
            myStatus = objView.SubItems(5).Text
            txtLeaveNotes.Text = objView.SubItems(7).Text
            txtContactNumber.Text = objView.SubItems(8).Text
            cboRelievedBy.Text = objView.SubItems(9).Text

            If myStatus <> "PENDING" Then
                lnkCancelLeave.Enabled = False
                lnkAddLeave.Enabled = False

                lnkDeleteLeave.Enabled = False

            ElseIf myStatus = "PENDING" Then
                lnkCancelLeave.Enabled = True
                lnkDeleteLeave.Enabled = True

                lnkCancelLeave.Visible = True
                lnkAddLeave.Text = "Update"
                lnkAddLeave.Enabled = True

            End If
            ' This check runs after the status check, so an excuse type outside the five listed
            ' leave types re-enables cancel, delete and Update even when the status is not
            ' PENDING. The RESUMED check runs last, so such a RESUMED row keeps cancel and delete
            ' enabled but loses Update.
            If cboExcuseType.Text <> "SICK LEAVE" And cboExcuseType.Text <> "CASUAL LEAVE" And cboExcuseType.Text <> "MATERNITY LEAVE" And cboExcuseType.Text <> "PAID ANNUAL LEAVE" And cboExcuseType.Text <> "LONG LEAVE" Then
                lnkCancelLeave.Enabled = True
                lnkDeleteLeave.Enabled = True

                lnkCancelLeave.Visible = True
                lnkAddLeave.Text = "Update"
                lnkAddLeave.Enabled = True
            End If
            If myStatus = "RESUMED" Then
                lnkAddLeave.Enabled = False
            End If

            If UserGroup = "HR" Or Hr = True Then
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Deletes through deleteemployeeLeaveExcuseTaken after confirmation and then refreshes the
    ''' lists through lnkRefreshApplications_LinkClicked. The add link is reset to Save whether or
    ''' not the user confirmed.
    ''' </summary>
    Private Sub DeleteExcuseTakenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDeleteExcuseTaken.Click
        Try
            If leaveID = 0 Then
                Exit Sub
            End If
            Dim leave As New employeeLeave(leaveID)
            If MsgBox("Are you sure you want to delete the selected Leave?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then

                leave.deleteemployeeLeaveExcuseTaken()


                lnkRefreshApplications_LinkClicked(sender, e)
            End If
            lnkAddLeave.Text = "Save"
            lnkAddLeave.Enabled = True
            lnkDeleteLeave.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Handles lnkDeleteLeave despite its name. Unlike the handler above, it has no check for
    ''' leaveID being 0 and calls no refresh; it only resets the links after a confirmed delete.
    ''' </summary>
    Private Sub lnkCancelLeave_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkDeleteLeave.LinkClicked
        Try
            Dim leave As New employeeLeave(leaveID)
            If MsgBox("Are you sure you want to delete the selected Leave?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then

                leave.deleteemployeeLeave()


                lnkDeleteLeave.Enabled = False
                lnkAddLeave.Text = "Save"


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stores the chosen employee and that employee's department head, reloads the history, and
    ''' recomputes through maxAndAccrued when an excuse type is already chosen. If Dept or DeptHead
    ''' is Nothing, the exception skips the reload, but employeeID has already changed.
    ''' </summary>
    Private Sub cboAccount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEmployees.SelectionChangeCommitted
        Try
            employeeID = CType(cboEmployees.SelectedItem, employee).employeeid


            empDeptHeadID = CType(cboEmployees.SelectedItem, employee).Dept.DeptHead.employeeid
            selectLeave()
            If cboExcuseType.Text <> "" Then
                maxAndAccrued()
                lnkAddLeave.Enabled = True
            End If
            lnkAddLeave.Text = "Save"
            lnkAddLeave.Enabled = True
            lnkDeleteLeave.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvPending_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvPending.Click
        ' Subitem indices follow selectPendingLeave: 1 start date, 6 status, 8 leave ID. There is
        ' no Try here; the KeyUp handler calls this only when a row is selected.
        Dim objView As ListViewItem = lvPending.SelectedItems(0)
        pendingLeaveID = CInt(objView.SubItems(8).Text)
        pendingStatus = objView.SubItems(6).Text

        pLeaveDate = CDate(objView.SubItems(1).Text)
        ' A PENDING row whose start date is before today stops here with a message, and the
        ' buttons keep the state set for the previous row; for example, a pending leave that
        ' started yesterday cannot be approved until it is updated.
        If pLeaveDate < Now.Date And pendingStatus = "PENDING" Then
            MsgBox("Leave date elapsed before approval" & vbNewLine & "Please update Leave")
            Exit Sub
        End If
        If pendingStatus = "PENDING" Then

            btnApprove.Visible = True
            btnLeaveTaken.Visible = False

        Else
            btnApprove.Visible = False

        End If
        If pendingStatus = "APPROVED" Then

            btnAuthorize.Visible = True
            btnLeaveTaken.Visible = False
            btnUnApprove.Visible = True
            btnApprove.Visible = False

        End If
        If pendingStatus = "AUTHORIZED" Then
            btnAuthorize.Visible = False
            btnLeaveTaken.Visible = True
            btnUnApprove.Visible = False
            btnApprove.Visible = False
            btnUnAuthorize.Visible = True
            btnLeaveTaken.Enabled = True

        End If
        If pendingStatus = "LEAVE TAKEN" Then
            btnAuthorize.Visible = False
            btnLeaveTaken.Visible = False
            btnUnApprove.Visible = False
            btnApprove.Visible = False
            btnUnAuthorize.Visible = False

        End If
        ' Authorizer overrides the status checks above for both authorize buttons: an authorizer
        ' sees them on every row, including PENDING and LEAVE TAKEN rows, and other users never
        ' see them.
        If Authorizer = True Then
            btnAuthorize.Visible = True
            btnUnAuthorize.Visible = True

        Else
            btnAuthorize.Visible = False
            btnUnAuthorize.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Runs on KeyUp, so the selection has already moved to the new row when the click handler
    ''' reads it.
    ''' </summary>
    Private Sub lvPending_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvPending.KeyUp
        If (e.KeyData = Keys.Up Or e.KeyData = Keys.Down) AndAlso lvPending.SelectedItems.Count > 0 Then
            lvPending_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' There is no selection check here; lvEmployeeLeave_Click handles an empty selection in its
    ''' own catch.
    ''' </summary>
    Private Sub lvEmployeeLeave_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvEmployeeLeave.KeyUp
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            lvEmployeeLeave_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Approves pendingLeaveID, passing leaveApproverID in two constructor positions. For ABSENT,
    ''' choosing Cancel exits before any change; otherwise the leave is approved, authorized, passed
    ''' to ld.WorkDays with the real employee and leave IDs, and marked as taken in this one click.
    ''' </summary>
    Private Sub lnkApprove_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApprove.Click

        Dim leave As New employeeLeave(pendingLeaveID, Nothing, 0, Nothing, Nothing, Nothing, "", New employee(leaveApproverID), Nothing, Nothing, "", "", New employee(leaveApproverID))
        If PendingLeaveType = "ABSENT" Then
            If MsgBox("Employee will be added to the calendar as absent?", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Resume Date Confirmation") = MsgBoxResult.Cancel Then
                Exit Sub
            End If
        End If
        Dim approved As Boolean = leave.ApproveLeave
        If approved Then
            MsgBox("Approved")
        End If
        If approved And PendingLeaveType = "ABSENT" Then
            If leave.AuthorizeLeave Then
                ' The calendar entry and LeaveTaken are made only when authorization succeeds.
                ld.WorkDays(pLeaveDate.Date, pLeaveEndDate.Date, PendingEmployeeID, False, PendingLeaveType, pendingLeaveID)
                leave.LeaveTaken()
            End If
        End If
        ' btnApprove is disabled whether or not approval succeeded, and lvPending1 is refreshed in
        ' both cases.
        btnApprove.Enabled = False
        selectPendingLeave1()

    End Sub

    ''' <summary>
    ''' Authorizes with only the final constructor argument set to the approver. On success it calls
    ''' ld.WorkDaysMaternity for maternity or sick leave and ld.WorkDays otherwise, passing the
    ''' pending employee and leave IDs rather than the zeros used in selectEmployeeOnLeave.
    ''' </summary>
    Private Sub btnAuthorized_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAuthorize.Click

        Dim leave As New employeeLeave(pendingLeaveID, Nothing, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", New employee(leaveApproverID))

        If leave.AuthorizeLeave Then
            If PendingLeaveType = "MATERNITY LEAVE" Or PendingLeaveType = "SICK LEAVE" Then
                ld.WorkDaysMaternity(pLeaveDate.Date, pLeaveEndDate.Date, PendingEmployeeID, False, PendingLeaveType, pendingLeaveID)
            Else
                ld.WorkDays(pLeaveDate.Date, pLeaveEndDate.Date, PendingEmployeeID, False, PendingLeaveType, pendingLeaveID)
            End If
            MsgBox("Authorized")
        End If

        ' Only btnApprove is disabled here; btnAuthorize stays as lvPending_Click left it until
        ' another row is clicked.
        btnApprove.Enabled = False
        selectPendingLeave1()

    End Sub

End Class
