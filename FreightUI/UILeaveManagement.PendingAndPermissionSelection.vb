' Two list-view click handlers copy the selected leave record into form-level fields and controls.
' For the permissions list, the record's ids, date, employee name, note and excuse type fill the
' edit controls. For the pending list, the record's ids, status, dates and approval flags go into
' shared fields, and the approve, unapprove, authorize, unauthorize and leave-taken buttons are
' then shown, hidden, enabled or disabled from the record's status and the current user's role
' flags. Each handler awaits its loader; on any exception it hides the buttons or clears the
' permission form, then shows the message.
Imports LansaVex


Partial Public Class UILeaveManagement
    Inherits Form


    ''' <summary>
    ''' The awaited delay makes the method asynchronous before it reads the selection. When several
    ''' rows are selected, each one overwrites the same fields and controls, so the last selected
    ''' record is what remains.
    ''' </summary>
    Private Async Function GetPermisiongObjects() As Task(Of String)
        Dim mydept As New dept(0, "", Nothing)

        Await Threading.Tasks.Task.Delay(10)
        Dim p As employeeLeave
        Dim tempLeave As employeeLeave
        For Each p In lvPermissions.SelectedObjects
            tempLeave = p
            ' These are form-level fields, so the selected record's ids outlast this method.
            PermissionEmployeeID = p.employee.employeeid
            PermissionEmployeeDeptID = p.employee.Dept.deptid
            PermissionID = p.EmployeeLeaveID
            dtpPermissionDate.Value = p.LeaveDate
            cboPermissionsEmployees.Text = p.employee.CompleteName
            txtPermisionNote.Text = p.Notes
            cboPermissions.Text = p.ExcuseType
            tempLeave = Nothing

            ' The caption becomes Update whenever at least one row is selected; with no selection,
            ' nothing here runs and the caption is unchanged.
            btnSavePermission.Text = "Update"

        Next

        Return "OK"
    End Function
    ''' <summary>
    ''' Button rules are applied in sequence, and a later rule overrides an earlier one for the same
    ''' button, so reordering the blocks changes who sees which button. Several selected rows each
    ''' rerun every rule, and the last row decides the final state.
    ''' </summary>
    Private Async Function GetPendingObjects() As Task(Of String)
        Dim mydept As New dept(0, "", Nothing)

        Await Threading.Tasks.Task.Delay(1)
        Dim p As employeeLeave
        Dim tempLeave As employeeLeave
        For Each p In lvPending1.SelectedObjects
            tempLeave = p
            pendingLeaveID = p.EmployeeLeaveID
            pendingStatus = p.Status
            pLeaveDate = p.LeaveDate
            pLeaveEndDate = p.LeaveEnd
            PendingEmployeeID = p.employee.employeeid
            PendingEmployeeDeptID = p.employee.Dept.deptid
            PendingDeptHeadID = p.employee.Dept.DeptHead.employeeid
            PendingLeaveMD = p.employee.AUser.MD
            PendingLeaveGM = p.employee.AUser.GM
            PendingLeaveHr = p.employee.AUser.Hr
            PendingLeaveDeptHead = p.employee.AUser.DeptHead
            PendingLeaveType = p.ExcuseType
            tempLeave = Nothing

            ' If the lookup throws or finds nothing, mydeptHeading stays empty and the department-head
            ' check below matches no named department.
            mydeptHeading = ""
            Try
                ' Looks up the department that the current user heads for the pending employee's
                ' department; its name feeds the department-head check below.
                mydept = mydept.selectdeptByDeptHead(myEmployeeID, PendingEmployeeDeptID)
                mydeptHeading = mydept.name

            Catch ex As Exception

            End Try

            ' Example: a department head who is neither GM nor Hr selects a pending SICK LEAVE
            ' from their own department. The check above shows Approve, the leave-type check below
            ' hides it again, and it reappears only if HRAuthorizer is set.
            If pendingStatus = "PENDING" Then

                If GM Then btnApprove.Visible = True : btnApprove.Enabled = True : btnApprove.Visible = True : btnUnApprove.Visible = False

                If myDeptName = p.employee.Dept.name And DeptHead = True And GM = False Then
                    btnApprove.Enabled = True : btnApprove.Visible = True : btnUnApprove.Visible = False ' Dept Head
                End If

                If mydeptHeading = p.employee.Dept.name And DeptHead = True Then
                    btnApprove.Enabled = True : btnApprove.Visible = True : btnUnApprove.Visible = False ' Dept Head
                End If

                ' A department head who is not GM cannot approve a leave when they are both the
                ' current user and the requester.
                If myEmployeeID = PendingDeptHeadID And PendingEmployeeID = PendingDeptHeadID And GM = False Then
                    btnApprove.Visible = False

                Else

                End If

                If myEmployeeID = PendingEmployeeID And DeptHead = True And GM = False Then btnApprove.Visible = False

                ' An MD gets Approve for requests whose user record carries the GM or MD flag.
                If MD = True Then
                    If PendingLeaveGM Or PendingLeaveMD Then
                        btnApprove.Enabled = True : btnApprove.Visible = True
                    End If
                End If


                If PendingLeaveType <> "PAID ANNUAL LEAVE" Then
                    If GM Or Hr Then
                        btnApprove.Visible = True : btnApprove.Enabled = True
                    Else
                        btnApprove.Visible = False
                    End If
                End If
                btnLeaveTaken.Visible = False : btnAuthorize.Visible = False : btnUnAuthorize.Visible = False
                btnLeaveTaken.Enabled = False
                ' HRAuthorizer is checked last in this block, so it restores Approve regardless of
                ' the rules before it.
                If HRAuthorizer = True Then btnApprove.Visible = True
            Else
                ' Any non-pending status hides Approve here; the Frontdesk block below can re-show
                ' it only for pending records.
                btnApprove.Visible = False
            End If

            If pendingStatus = "APPROVED" Then
                If DeptHead = True And GM = True And Hr = True Then
                    btnAuthorize.Visible = True
                Else
                    btnAuthorize.Visible = False
                End If

                btnLeaveTaken.Visible = False : btnUnApprove.Visible = True

                If GM = True Then


                    If PendingEmployeeID = PendingDeptHeadID Then
                        btnApprove.Enabled = True : btnUnApprove.Visible = True
                        btnAuthorize.Visible = True
                    Else
                        btnUnApprove.Visible = False
                    End If

                    If PendingEmployeeID = myEmployeeID And Hr = True Then
                        btnAuthorize.Visible = True : btnAuthorize.Enabled = True
                    Else
                        btnAuthorize.Visible = False : btnAuthorize.Enabled = False
                    End If

                End If

                If myEmployeeID = PendingDeptHeadID And PendingEmployeeID = PendingDeptHeadID Then
                    btnUnApprove.Visible = False
                Else
                    btnUnApprove.Enabled = True : btnUnApprove.Visible = True
                End If
                btnApprove.Visible = False

                ' And binds tighter than Or, so this reads (not own record And GM) Or MD; an MD
                ' sees Authorize even on their own record.
                If Not (PendingEmployeeID = myEmployeeID) And GM Or MD Then
                    btnAuthorize.Visible = True : btnAuthorize.Enabled = True
                End If

                If HRAuthorizer = True Then btnAuthorize.Visible = True

            End If


            '**********************AUTHORIZED**************************

            If pendingStatus = "AUTHORIZED" Then
                ' For authorized records, a department head who is not GM loses Leave Taken and
                ' Unauthorize, but the Hr/GM check that follows can turn both back on.
                If DeptHead And Not GM Then
                    btnLeaveTaken.Visible = False : btnUnAuthorize.Visible = False
                    btnLeaveTaken.Enabled = False
                Else
                    btnLeaveTaken.Visible = True : btnUnAuthorize.Visible = True
                    btnLeaveTaken.Enabled = True
                End If

                If Hr Or GM Then
                    btnLeaveTaken.Visible = True : btnUnAuthorize.Visible = True
                    btnLeaveTaken.Enabled = True
                End If

                If UserGroup = "Frontdesk" Or HRAuthorizer = True Or Hr = True Then btnLeaveTaken.Visible = True
                btnAuthorize.Visible = False : btnUnApprove.Visible = False : btnApprove.Visible = False
            End If
            '**********************IF FRONTDESK****************
            If UserGroup = "Frontdesk" Then
                btnAuthorize.Visible = False : btnUnAuthorize.Visible = False : btnUnApprove.Visible = False
                ' Runs after the status blocks, so for Frontdesk users it overrides them. Approve
                ' shows only for pending SICK LEAVE or ABSENT records.
                If (PendingLeaveType = "SICK LEAVE" And pendingStatus = "PENDING") Or (PendingLeaveType = "ABSENT" And pendingStatus = "PENDING") Then
                    btnApprove.Visible = True
                End If
            End If

            '*********************AFTER TAKEN**************************

            If pendingStatus = "EXCUSE TAKEN" Then
                ' Placed after every other rule, so a taken record ends with all five action
                ' buttons hidden, whatever the user's role.
                btnAuthorize.Visible = False
                btnLeaveTaken.Visible = False
                btnUnApprove.Visible = False
                btnApprove.Visible = False
                btnUnAuthorize.Visible = False


            End If


            '**********************************************************

        Next

        Return "OK"
    End Function

    Private Async Sub lvPending1_Click(sender As Object, e As EventArgs) Handles lvPending1.Click

        ' An exception in the loop ends it; the action buttons are then hidden.
        Try


            Dim func1 = Await GetPendingObjects()

        Catch ex As Exception
            btnApprove.Visible = False : btnUnApprove.Visible = False : btnAuthorize.Visible = False
            btnUnAuthorize.Visible = False : btnLeaveTaken.Visible = False
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Async Sub lvPermissions_Click(sender As Object, e As EventArgs) Handles lvPermissions.Click
        Try

            Dim func1 = Await GetPermisiongObjects()

        Catch ex As Exception
            ' Clears the permission controls before showing the error, so partly filled values
            ' from the failed selection are not left in the form.
            PermisionCleaner()
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
