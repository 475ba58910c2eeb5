' Fills the employee form from whichever employee is selected in the all-employees list, and the
' position-history editor from whichever row is selected in the positions list. Both run from
' click handlers: they refill the combo boxes, yield briefly, then copy each selected object's
' values into the controls. Selecting an employee also records empID, _oldname and
' _committedStaffStatus, reloads positions and education history, and reads the picture and
' signature from a fresh lookup by id. Selecting a history row records WorkHistoryId and reassigns
' empID from that row.
Imports System.Data.SqlClient
Imports LansaVex
Partial Public Class UIEmployeeNew
    Inherits Form


#Disable Warning BC42349

    ''' <summary>
    ''' Combos are refilled before the values are copied, and the short delay yields to the UI
    ''' thread in between. The constant "OK" result carries no information.
    ''' </summary>
    Private Async Function GetLVEmployeeObjects() As Task(Of String)
        loadcombos()
        Await Threading.Tasks.Task.Delay(10)
        ' Each selected object overwrites the same controls, so with several selected the last one
        ' wins. With none selected, nothing below runs and the buttons keep their current text.
        For Each emp As employee In lvAllEmployees.SelectedObjects
            With emp
                If .NonResident = True Then chkbxNonResident.Checked = True Else chkbxNonResident.Checked = False
                If .SecondaryJob = True Then chkbxSecondaryJob.Checked = True Else chkbxSecondaryJob.Checked = False
                empID = .employeeid
                txtname.Text = .Name
                ' The name and status are kept as loaded, apart from the editable text boxes, so
                ' later code in the class can compare against them.
                _oldname = .Name
                txtAddress.Text = .address
                txtCity.Text = .city
                txtPhone.Text = .phone
                txtEmail.Text = .email

                cboTitle.Text = .Title
                cboLocation.Text = .Location.name
                cboDepartment.Text = .Dept.name
                lblEmpNo.Text = .StaffNo
                dtpDOB.Value = .DOB
                ' Only the exact upper-case "FEMALE" selects the female button. Any other value,
                ' including "Female" or an empty string, selects male.
                If .Gender = "FEMALE" Then
                    rbFemale.Checked = True
                Else
                    rbMale.Checked = True
                End If
                txtLastname.Text = .LastName
                dtpDOE.Value = .DOE
                cboMaritalStatus.Text = .MaritalStatus
                txtMiddleName.Text = .Middlename
                txtNextOfKin.Text = .NextOfKin
                txtNextOfKinPhone.Text = .NextOfKinPhone

                txtStaffNo.Text = .StaffNo
                _committedStaffStatus = .Status
                cboStaffStatus.Text = .Status
                cboStaffType.Text = .StaffType.employeeStaffType
                paygradeID = .Paygrade.paygradeid
                cboPayGrade.Text = .Paygrade.PayGrade
                cboBank1.Text = .PayrollSalary.EmpBank.name
                txtSSFNo.Text = .PayrollSalary.ssfno
                txtAccountNo.Text = .PayrollSalary.accountno
                txtTIN.Text = .TIN
                cboBranch.Text = .PayrollSalary.EmpBankBranch.name
                cboClassification.Text = .PositionClassification.positionclassificationname
                dtpTerminationDate.Value = .TerminationDate
                cboTerminationReason.Text = .Terminationreason.terminationreason
                txtCertificates.Text = .Certificate
                dtpDate1stAppoint.Value = .DateOf1stAppoint
                txtPhone2.Text = .Phone1
                cboPositionOn1stAppoint.Text = .PositionOn1stAppointment
                dtpDateOfCurrentAppoint.Value = .DateOfCurrentAppointment

                txtHometown.Text = .Hometown
                txtMaidenName.Text = .MaidenName
                txtIDNo.Text = .IDNo
                txtIDType.Text = .IDTYpe
                txtEmployeeSSNo.Text = .SSNO
                txtEmployeeTIN.Text = .TIN
                txtResidentialAddress.Text = .ResidentialAddress
                txtDigitalAddress.Text = .DigitalAddress

                ' The history panel is enabled only once an employee has been loaded.
                pnlHistory.Enabled = True

                'loadPositions method
                LoadPositions(empID)

                'Edu History
                Dim highEdu As New HigherEducationValueUpdatedEventArgs
                Dim examhighEdu As New ExamsEducationValueUpdatedEventArgs

                ' Both education lists are selected through event-argument objects that carry just
                ' the employee id.
                highEdu.Employeeid = empID
                selecthigherEducationLv(highEdu)

                examhighEdu.Employeeid = empID
                selectExamsEducationLv(examhighEdu)

                ' A new employee object is built from empID with otherwise blank or default
                ' values, and selectemployeebyid then fetches the stored records whose image bytes
                ' are read below.
                Dim emp1 As New employee(empID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                Dim lst As ArrayList = emp1.selectemployeebyid
                Dim bytes As Byte() = Nothing
                ' Clearing first keeps a previous employee's photo from staying on screen when
                ' this one has none.
                PicEmployee.Image = Nothing
                For Each empPicture As employee In lst
                    bytes = empPicture.Picture
                    arrImage = empPicture.Picture
                    ' An empty byte array leaves the picture box cleared.
                    If bytes.Length > 0 Then
                        Dim ms As New IO.MemoryStream(bytes, True)
                        ms.Write(bytes, 0, bytes.Length)

                        With Me.PicEmployee
                            ' Copying into a new Bitmap gives an image that no longer depends on
                            ' the stream, which is closed right after.
                            .Image = New Bitmap(Image.FromStream(ms))
                        End With
                        ms.Close()
                    End If
                Next
                Dim bytesSignature As Byte() = Nothing
                ' Cleared for the same reason as the photo, so an empty signature shows nothing.
                picSignature.Image = Nothing
                For Each empSignature As employee In lst
                    bytesSignature = empSignature.Signature
                    SigPic = empSignature.Signature
                    If bytesSignature.Length > 0 Then
                        Dim mss As New IO.MemoryStream(bytesSignature, True)
                        mss.Write(bytesSignature, 0, bytesSignature.Length)

                        With Me.picSignature
                            .Image = Image.FromStream(mss)
                        End With
                        mss.Close()
                    End If
                Next
            End With
            ' Or evaluates every operand. The staff-status combo is usable and visible only for
            ' the "Hr" group, or when Hr or GM is set.
            If UserGroup = "Hr" Or Hr Or GM = True Then
                cboStaffStatus.Enabled = True
                cboStaffStatus.Visible = True
            Else
                cboStaffStatus.Enabled = False
                cboStaffStatus.Visible = False
            End If
            ' The ampersands make E and C the keyboard mnemonics, and the button text signals that
            ' the form is now editing an existing employee.
            btnAdd.Text = "&Edit Employee Details"
            btnExit.Text = "&Cancel"
            ' The system-employee checkbox is shown only to the user named "sysoperator".
            If myUserName = "sysoperator" Then
                chkbxSystemEmployee.Visible = True
            Else
                chkbxSystemEmployee.Visible = False
            End If
        Next

        Return "OK"
    End Function
    ''' <summary>
    ''' Any exception thrown while loading the employee is reported in an error message box instead
    ''' of reaching the caller.
    ''' </summary>
    Private Async Sub lvAllEmployees_Click(sender As Object, e As EventArgs) Handles lvAllEmployees.Click
        Try
            Await GetLVEmployeeObjects()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Employee", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Async Function GetLvHistoryObjects() As Task(Of String)
        loadhistorycombos()
        Await Threading.Tasks.Task.Delay(10)
        ' As with employees, the last selected history row wins. empID is taken from the row, so
        ' it follows the history entry rather than the employee list.
        For Each emp As EmployeePositionTracking In olvPositions.SelectedObjects
            With emp
                WorkHistoryId = .PositionTrackId
                empID = .EmployeeId

                cboTrackEmploymentType.Text = .StaffType.employeeStaffType
                cboTrackPosition.Text = .Position
                cboTrackClassification.Text = .Classification.positionclassificationname
                dtpTrackPositionStartDate.Value = .PositionStartDate
                dtpTrackPositionEndDate.Value = .PositionEndDate

                txtHistoryStaffNo.Text = .StaffId

            End With
        Next

        Return "OK"
    End Function
    Private Async Sub olvPositions_Click(sender As Object, e As EventArgs) Handles olvPositions.Click
        Await GetLvHistoryObjects()
    End Sub
End Class
