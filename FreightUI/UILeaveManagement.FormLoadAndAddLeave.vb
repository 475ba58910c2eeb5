' Sets up a leave and permission form according to the signed-in user's role, then creates or
' edits leave records from the form's inputs. On load it logs that the form opened, runs
' AutoResumeLeave and reads the department head's and GM's status. Those statuses let an assistant
' head act as department head, or HR act as GM, before role flags and UserGroup decide which
' excuse lists, employee combos, panels and buttons appear. The add link checks for department
' overlap, then saves or updates depending on its own text. employeeID, leaveApproverID,
' RelieverID, leaveID and empDeptHeadID are form state set during loading and selection and read
' by addLeave and updateLeave.
Imports LansaVex
Partial Public Class UILeaveManagement
    Inherits Form

    Private Sub UILeaveManagement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim vLMLeave As New employeeLeave
        With log
            .Createdby = myUserName
            .Activity = "OPENED LEAVE APPLICATION FORM"
            .ActivityCategory = "FORMOPEN"
            .CreatorId = myuserid
            .HostDescription = GetIp()
            .Log()
        End With
        vLMLeave.AutoResumeLeave()
        ' DeptHeadStatus and GMStatus must run before the role adjustments below, which read
        ' DeptHStatus and vGMStatus; if either lookup throws, the error is swallowed and the field
        ' keeps whatever value it already had.
        DeptHeadStatus()
        GMStatus()

        loadRelieveEmployees()
        ' Example: with DeptHStatus not "ACTIVE" and AsstDeptHead True, DeptHead becomes True, so
        ' the DeptHead branch further down loads department employees and hides the authorize
        ' buttons.
        If Not DeptHStatus = "ACTIVE" Then
            If AsstDeptHead Then DeptHead = True
        End If
        If Not vGMStatus = "ACTIVE" Then
            If Hr Then GM = True
        End If
        ' Users matching this test get the twelve-item excuse list; everyone else gets the
        ' four-item list, and both branches load the permission types.
        If UserGroup = "HR" Or Hr Or GM Or UserGroup = "FrontDesk" Or HRLimited Then
            pnlResume.Visible = True
            LoadHREmployeeLeaveExcuseHR()
            LoadPermissionType()
        Else
            LoadHREmployeeLeaveExcuse()
            LoadPermissionType()

        End If
        If UserGroup = "FrontDesk" Or Hr Or HRLimited Then
            krPageDailyPermissions.Visible = True
        Else
            krPageDailyPermissions.Visible = False
        End If

        ' This runs for every user, and the first two branches below run it again; each call
        ' refills cboPermissionsEmployees and sets PermissionEmployeeID back to 0.
        loadPermissionEmployees()
        If UserGroup = "Boss" Or UserGroup = "HR" Or Hr Then
            cboEmployees.Visible = True
            grpLeaveDetails.Visible = True
            loadEmployees()
            loadPermissionEmployees()
            ' Set after loadEmployees, because that call resets employeeID to 0.
            employeeID = myEmployeeID
            krPageEmployeesOnLeave.Visible = True
            pnlEmployee.Visible = True
        ElseIf DeptHead Then
            loadEmployeesByDept()
            ' Department heads get the full excuse list here even when the test above chose the
            ' short one.
            LoadHREmployeeLeaveExcuseHR()
            cboEmployees.Visible = True
            grpLeaveDetails.Visible = True
            loadPermissionEmployees()
            employeeID = myEmployeeID
            krPageEmployeesOnLeave.Visible = True
            pnlEmployee.Visible = True
        Else
            employeeID = myEmployeeID
            cboEmployees.Visible = False
            grpLeaveDetails.Visible = False
            krPageEmployeesOnLeave.Visible = False
            pnlEmployee.Visible = False

        End If
        cboExcuseType.Text = "PAID ANNUAL LEAVE"
        ' lblDays holds an integer as text because addLeave and updateLeave parse it with CInt.
        lblDays.Text = 1
        ' This block can hide grpLeaveDetails again, but the next block shows it for Boss, HR, Hr
        ' or DeptHead users, so the final visibility is set there.
        If Hr Or UserGroup = "Boss" Then
            pnlEmployeesOnLeave.Visible = True
            grpLeaveDetails.Visible = True
        Else
            grpLeaveDetails.Visible = False
            pnlEmployeesOnLeave.Visible = False
        End If
        If UserGroup = "Boss" Or UserGroup = "HR" Or Hr Or DeptHead Then
            leaveApproverID = myEmployeeID
            pnlEmployee.Visible = True
            grpLeaveDetails.Visible = True
            If DeptHead Then
                btnAuthorize.Visible = False
                btnUnAuthorize.Visible = False
                btnLeaveTaken.Visible = False
                ' employeeID equals myEmployeeID at this point, so btnApprove is hidden when the
                ' signed-in user is the recorded head of their own department.
                If employeeID = empDeptHeadID Then
                    btnApprove.Visible = False
                End If
                grpLeaveDetails.Visible = True
            Else
                btnAuthorize.Visible = True
                btnUnAuthorize.Visible = True
            End If
        Else
            pnlEmployee.Visible = False

        End If

        selectLeave()
        selectEmployeeOnLeave()
        selectPendingLeave1()
        ' Runs last, so it overrides the authorize buttons made visible for HR users above.
        If UserGroup = "FrontDesk" Then
            btnAuthorize.Visible = False
            btnUnAuthorize.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Fills cboPermissions with twelve fixed types; addPermission stores the chosen text as
    ''' ExcuseType.
    ''' </summary>
    Private Sub LoadPermissionType()
        cboPermissions.Items.Clear()
        cboPermissions.Items.Add("PERMISSION")
        cboPermissions.Items.Add("ABSENT")
        cboPermissions.Items.Add("ABSENT WITH PERMISSION")
        cboPermissions.Items.Add("OFFICIAL ASSIGNMENT")
        cboPermissions.Items.Add("RUNNING LATE")
        cboPermissions.Items.Add("LATE")
        cboPermissions.Items.Add("SICK")
        cboPermissions.Items.Add("RESUMED")
        cboPermissions.Items.Add("INTANGIBLE EXCUSE")
        cboPermissions.Items.Add("OTHER MATTERS")
        cboPermissions.Items.Add("RESIGNATION")
        cboPermissions.Items.Add("CLOSED EARLY WITH PERMISSION")

    End Sub

    Private Sub LoadHREmployeeLeaveExcuse()
        cboExcuseType.Items.Clear()
        cboExcuseType.Items.Add("PAID ANNUAL LEAVE")
        cboExcuseType.Items.Add("CASUAL LEAVE")
        cboExcuseType.Items.Add("MATERNITY LEAVE")
        cboExcuseType.Items.Add("PATERNITY LEAVE")
    End Sub
    Private Sub LoadHREmployeeLeaveExcuseHR()
        cboExcuseType.Items.Clear()
        cboExcuseType.Items.Add("PAID ANNUAL LEAVE")
        cboExcuseType.Items.Add("CASUAL LEAVE")
        cboExcuseType.Items.Add("COMPASSIONATE LEAVE")
        cboExcuseType.Items.Add("MATERNITY LEAVE")
        cboExcuseType.Items.Add("PATERNITY LEAVE")
        cboExcuseType.Items.Add("SICK LEAVE")
        cboExcuseType.Items.Add("OFFICIAL ASSIGNMENT")
        cboExcuseType.Items.Add("SUSPENSION")
        cboExcuseType.Items.Add("ABSENT")
        cboExcuseType.Items.Add("ABSENT WITH PERMISSION")
        cboExcuseType.Items.Add("UNPAID LEAVE")
        cboExcuseType.Items.Add("LONG LEAVE")
    End Sub

    ''' <summary>
    ''' empDeptHeadID set here is compared in addLeave, updateLeave and the email check in
    ''' lnkAddLeave_LinkClicked.
    ''' </summary>
    Private Sub DeptHeadStatus()
        Try
            Dim vEmployee = New employee

            vEmployee = vEmployee.SelectDepHeadStatus(myDeptId)
            empDeptHeadID = vEmployee.employeeid
            DeptHStatus = vEmployee.Status
        Catch ex As Exception
        End Try
    End Sub
    Private Sub GMStatus()
        Try
            Dim vEmployee = New employee

            vEmployee = vEmployee.SelectGMStatus()
            vGMStatus = vEmployee.Status
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Each of these loaders fills one combo and zeroes the ID that goes with it, so a selection
    ''' from before the reload does not carry over.
    ''' </summary>
    Private Sub loadEmployees()
        Dim vLoadStilCboEmployees = New loadsticombos
        vLoadStilCboEmployees.loademployees(cboEmployees)
        employeeID = 0

    End Sub
    Private Sub loadRelieveEmployees()
        Dim vLoadStilCboEmployees = New loadsticombos
        vLoadStilCboEmployees.loademployees(cboRelievedBy)
        RelieverID = 0
    End Sub
    Private Sub loadEmployeesByDept()
        Dim vLoadStilCboEmployees = New loadsticombos
        vLoadStilCboEmployees.loademployeesByDept(cboEmployees)
        employeeID = 0
    End Sub
    Private Sub loadPermissionEmployees()
        Dim vLoadStilCboEmployees = New loadsticombos
        vLoadStilCboEmployees.loademployees(cboPermissionsEmployees)
        PermissionEmployeeID = 0
    End Sub

    Private Sub lnkAddLeave_LinkClicked(sender As Object, e As EventArgs) Handles lnkAddLeave.LinkClicked
        ' This record is built only to count colleagues from the user's own department on leave
        ' between the two chosen dates.
        Dim vLeave As New employeeLeave(0, New employee(0, "", "", "", "", "", "", New dept(myDeptId)), 0, dtpLeaveDate.Value.Date, dtpLeaveEndDate.Value.Date)

        If cboExcuseType.Text = "PAID ANNUAL LEAVE" Or cboExcuseType.Text = "CASUAL LEAVE" Then
            ln = vLeave.CheckDeptEmpOnLeave()
        End If

        ' And binds tighter than Or, so this reads (ln > 0 And annual) Or (ln > 0 And casual);
        ' answering No stops before any save.
        If ln > 0 And cboExcuseType.Text = "PAID ANNUAL LEAVE" Or ln > 0 And cboExcuseType.Text = "CASUAL LEAVE" Then
            If MsgBox("There is / are " & ln & " employee(s) from your department on Leave within the date period you have chosen." & vbNewLine & "Do you want to proceed?", vbInformation + vbYesNo, "Dept Leave Status") = vbNo Then
                Exit Sub
            End If
        End If

        Try
            ' Checked after the overlap prompt, so a user can confirm that prompt and still be
            ' asked to select staff.
            If employeeID = 0 Then
                MsgBox("Please Select Staff")
                Exit Sub
            End If
            ' The link text is the mode switch: "Save" inserts a new record, "Update" edits the
            ' record in leaveID, and any other text skips both branches.
            If lnkAddLeave.Text = "Save" Then
                If MsgBox("SAVING EXCUSE FROM DUTY AS " & cboExcuseType.Text, vbQuestion + vbYesNo, "NEW EXCUSE FROM DUTY") = vbYes Then
                    If Not addLeave() Then Exit Sub
                    ' Mail goes only when alerts are on and the user is neither the recorded
                    ' department head nor acting as one.
                    If SendEmailAlerts And Not myEmployeeID = empDeptHeadID And Not DeptHead Then GetEmailAndSendMail()
                    selectLeave()
                    clearLeave()
                End If

            ElseIf lnkAddLeave.Text = "Update" Then
                If leaveID = 0 Then
                    MsgBox("Please Select Leave")
                    Exit Sub
                End If

                If Not updateLeave() Then Exit Sub
                selectLeave()
                lnkAddLeave.Text = "Save"
                clearLeave()

            End If

            selectLeave()
            selectPendingLeave1()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub GetEmailAndSendMail()
        Dim DeptHeadEmail As String = String.Empty
        Dim vEmployee = New employee
        DeptHeadEmail = vEmployee.GetDeptHeadEmail(myDeptId)
        ' The body is HTML with <br> breaks, and both dates are written as yyyy-MM-dd.
        Dim body As String = "I have applied for " & cboExcuseType.Text.ToLower & " for your approval.<br><br>" & "Leave Start: " & dtpLeaveDate.Value.ToString("yyyy-MM-dd") & "<br>" & "Leave End: " & dtpLeaveEndDate.Value.ToString("yyyy-MM-dd") & "<br><br>" & "Best Regards," & "<br><br>" & myUserFullName
        SendMail(myUserFullName, "info@company.example", "HOD", DeptHeadEmail, cboExcuseType.Text, body)
    End Sub
    Private Sub clearLeave()
        ' Dates go back to today and the day count to 1, matching the load defaults; the contact
        ' number and excuse type are left as they were.
        dtpLeaveDate.Value = Now.Date
        txtLeaveNotes.Text = ""
        dtpLeaveEndDate.Value = Now.Date
        lblDays.Text = 1
        leaveID = 0
        ' Refills the reliever combo and sets RelieverID back to 0.
        loadRelieveEmployees()

    End Sub

    ''' <summary>
    ''' Returns False without a message when addemployeeLeave reports failure; exceptions, such as a
    ''' bad day count, reach the caller's Try, which shows them. On success the add link is
    ''' disabled.
    ''' </summary>
    Private Function addLeave() As Boolean

            Dim vLeave = New employeeLeave()
            vLeave.LeaveDate = dtpLeaveDate.Value.Date
            vLeave.LeaveEnd = dtpLeaveEndDate.Value.Date
            vLeave.Notes = txtLeaveNotes.Text
            vLeave.employee = New employee(employeeID)
            ' This reads as (employeeID = empDeptHeadID) Or (GM And employeeID =
            ' leaveApproverID). If the employee is the department head, or a GM filing for themselves,
            ' approvedBy is employee 0 and no approver is recorded.
            If employeeID = empDeptHeadID Or GM = True And employeeID = leaveApproverID Then
                vLeave.approvedBy = New employee(0)
            Else
                vLeave.approvedBy = New employee(leaveApproverID)
            End If
            vLeave.EmployeeReliever = New employee(RelieverID)
            ' A non-numeric label makes CInt throw, and the error reaches the caller.
            vLeave.noOfDays = CInt(lblDays.Text)
            vLeave.ExcuseType = cboExcuseType.Text
            vLeave.userdetail = New User(myuserid)
            vLeave.ContactNumber = txtContactNumber.Text
            ' ResumeDate comes from its own picker and is not derived from LeaveEnd.
            vLeave.ResumeDate = dtpResumeDate.Value.Date
            If vLeave.addemployeeLeave() Then
                selectLeave()
                lnkAddLeave.Enabled = False
                Return True
            End If
            Return False
    End Function
    ''' <summary>
    ''' Uses the permission tab's controls and PermissionEmployeeID, sets only a start date, and
    ''' shows errors in a message box instead of passing them to a caller.
    ''' </summary>
    Private Sub addPermission()
        Try

            Dim vLeave = New employeeLeave()
            vLeave.LeaveDate = dtpPermissionDate.Value.Date
            vLeave.Notes = txtPermisionNote.Text
            vLeave.employee = New employee(PermissionEmployeeID)
            vLeave.ExcuseType = cboPermissions.Text
            vLeave.userdetail = New User(myuserid)
            If vLeave.addemployeePermission() Then
                selectPermissions()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the same fields as addLeave plus EmployeeLeaveID from leaveID; the caller has already
    ''' rejected a leaveID of 0.
    ''' </summary>
    Private Function updateLeave() As Boolean

            Dim vLeave = New employeeLeave()
            vLeave.LeaveDate = dtpLeaveDate.Value.Date
            vLeave.LeaveEnd = dtpLeaveEndDate.Value.Date
            vLeave.Notes = txtLeaveNotes.Text
            vLeave.employee = New employee(employeeID)
            ' Same precedence as in addLeave, testing the selected employeeID against the
            ' department head.
            If employeeID = empDeptHeadID Or GM = True And employeeID = leaveApproverID Then
                vLeave.approvedBy = New employee(0)
            Else

                vLeave.approvedBy = New employee(leaveApproverID)
            End If
            vLeave.EmployeeReliever = New employee(RelieverID)
            vLeave.noOfDays = CInt(lblDays.Text)
            vLeave.userdetail = New User(myuserid)
            vLeave.ExcuseType = cboExcuseType.Text
            vLeave.EmployeeLeaveID = leaveID
            vLeave.ContactNumber = txtContactNumber.Text
            vLeave.ResumeDate = dtpResumeDate.Value.Date

            ' On success the link text goes back to "Save", which the caller also does after this
            ' returns.
            If vLeave.editemployeeLeave() Then
                selectLeave()
                lnkAddLeave.Enabled = False
                lnkAddLeave.Text = "Save"
                Return True
            End If
            Return False
    End Function

End Class
