' Employee maintenance behind this form: loading and clearing the entry panel, saving, updating
' and deleting employee records, and moving education rows between the two grids and list objects.
' btnAdd works as a small state machine keyed on its own caption. The captions run "&New Employee
' Details" → "&Save Employee Details", or "&Edit Employee Details" → "&Update Employee Details",
' and back to "&New" after a successful save, update or delete. Status messages go into
' lblSaveResults and lblResults, and starting the worker timer makes tmrWk_Tick clear them on its
' next tick. The earrlst field holds the list last pushed into lvAllEmployees.
Imports LansaVex
Partial Public Class UIEmployeeNew
    Inherits Form

    ''' <summary>
    ''' Refills dgvProffesion from the rows carried by sec. New-row adding is switched on during the
    ''' fill and then put back to its earlier setting. Each exception is swallowed, so a failure
    ''' leaves the grid partly filled with no message shown.
    ''' </summary>
    Private Sub selecthigherEducationLv(sec As HigherEducationValueUpdatedEventArgs)
        Try
            Try
                ' A count above one means there is at least one row besides the trailing new-row
                ' placeholder, so CurrentRow should hold a value in column 0.
                If dgvProffesion.Rows.Count > 1 Then
                    CurrentMarker = CInt(Me.dgvProffesion.CurrentRow.Cells(0).Value)
                End If
            Catch ex As Exception
            End Try
            Dim allowNewRows = dgvProffesion.AllowUserToAddRows
            dgvProffesion.AllowUserToAddRows = True
            Dim previousCell As DataGridViewRow = Nothing
            Try
                For Each row As DataGridViewRow In dgvProffesion.Rows
                    dgvProffesion.Rows.Clear()
                Next
            Catch ex As Exception
            End Try
            For Each hRow As HigherEducationValueUpdatedEventArgs In sec.selecthighereducationbyemployeeid
                With hRow
                    ' The values are added by position, so their order must match the grid's
                    ' column order. Gethigherlst later reads the same cells back by column name.
                    dgvProffesion.Rows.Add({hRow.Higherqulification,
                                           hRow.HigherPIN,
                                            hRow.Higherschool,
                                           hRow.Todate,
                                            hRow.Id})
                End With

            Next

            dgvProffesion.AllowUserToAddRows = allowNewRows
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Does the same for dgvAcademic with exam rows. The six values are added positionally and must
    ''' follow the grid's column order.
    ''' </summary>
    Private Sub selectExamsEducationLv(sec As ExamsEducationValueUpdatedEventArgs)
        Try
            Try
                ' More than one row means a real row exists above the new-row placeholder.
                If dgvAcademic.Rows.Count > 1 Then
                    CurrentMarker = CInt(Me.dgvAcademic.CurrentRow.Cells(0).Value)
                End If
            Catch ex As Exception
            End Try
            Dim allowNewRows = dgvAcademic.AllowUserToAddRows
            dgvAcademic.AllowUserToAddRows = True
            Dim previousCell As DataGridViewRow = Nothing
            Try
                For Each row As DataGridViewRow In dgvAcademic.Rows
                    dgvAcademic.Rows.Clear()
                Next
            Catch ex As Exception
            End Try
            For Each eRow As ExamsEducationValueUpdatedEventArgs In sec.selectexamseducationbyemployeeid
                With eRow
                    dgvAcademic.Rows.Add({.ExamBody,
                                           .Examstitle,
                                           .FromDate,
                                            .Examsdate,
                                           .Examsresult,
                                            .Id})
                End With
            Next

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Saves the bank, branch, SSF number and account number for empID through
    ''' payrollsalary.editpayrollsalaryEmp. The worker timer is started on every path, so the result
    ''' label always clears on the next tick.
    ''' </summary>
    Private Sub updateSalaryInfo()
        Try
            Dim SalaryEmp = New payrollsalary(Nothing, 0, "", "", Nothing, Nothing, True, True, True, 0, "", "")

            Dim employee = New employee(empID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            ' With no bank selected, SelectedItem is Nothing and this line throws. The catch below
            ' then ends the update and reports it as unsuccessful.
            Dim bank = New empbank(DirectCast(cboBank1.SelectedItem, empbank).empbankid, "", 0)
            ' An empty branch text sends branch id 1 rather than reading the combo's selected
            ' item.
            If Me.cboBranch.Text = "" Then
                Dim branch = New empbankbranch(1, "", Nothing, "")
                SalaryEmp.EmpBankBranch = branch
            Else
                Dim branch = New empbankbranch(DirectCast(Me.cboBranch.SelectedItem, empbankbranch).branchid, "", Nothing, "")
                SalaryEmp.EmpBankBranch = branch
            End If

            SalaryEmp.EmpBank = bank


            SalaryEmp.employee = employee
            ' An empty SSF box is stored as the text "None", not as an empty string.
            If txtSSFNo.TextLength > 0 Then
                SalaryEmp.ssfno = txtSSFNo.Text
            Else
                SalaryEmp.ssfno = "None"
            End If

            SalaryEmp.accountno = txtAccountNo.Text
            If SalaryEmp.editpayrollsalaryEmp Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            worker.Start()


        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful"
            worker.Start()
        End Try
    End Sub
    ''' <summary>
    ''' Searches employees by value and shows the matches in lvAllEmployees, also keeping them in
    ''' earrlst. The employee built here only exists to run the search.
    ''' </summary>
    Private Sub fill_Listview(value As String)
        Try
            Dim employeeEnt = New employee(Nothing, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            ' An empty search term is sent as a single space. btnLoadAll_Click_1 already refuses
            ' empty text, so this branch only matters for other callers.
            If value = "" Then
                value = " "
            Else
                value = value
            End If
            earrlst = employeeEnt.searchemployee(value)
            Me.lvAllEmployees.SetObjects(earrlst)

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Loads the full employee list into lvAllEmployees and earrlst, then shows the item count in
    ''' lblTotalEmp. Errors are swallowed, which leaves the previous list and count on screen.
    ''' </summary>
    Private Sub fillEmployees()
        Try
            Dim employeeEnt = New employee(Nothing, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            earrlst = employeeEnt.selectemployee()
            Me.lvAllEmployees.SetObjects(earrlst)
            lblTotalEmp.Text = Me.lvAllEmployees.Items.Count

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same as fillEmployees, but the list comes from selectInActiveEmployee.
    ''' </summary>
    Private Sub fillEmployeesInActive()
        Try
            Dim employeeEnt = New employee(Nothing, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            earrlst = employeeEnt.selectInActiveEmployee()
            Me.lvAllEmployees.SetObjects(earrlst)
            lblTotalEmp.Text = Me.lvAllEmployees.Items.Count

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Deletes the record for empID. On success it returns the form to its idle state: panel
    ''' disabled, search enabled, btnAdd back to "&amp;New Employee Details" and delete disabled.
    ''' btnDelete_Click starts the worker afterwards, so the result label clears in both outcomes.
    ''' </summary>
    Private Sub deleteInfo()
        Dim employeeEnt = New employee(Nothing, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
        employeeEnt.employeeid = empID
        If employeeEnt.deleteemployee = False Then
            lblSaveResults.Text = "Delete Unsuccessful"
            worker.Start()
        Else
            lblSaveResults.Text = "Delete Successful"
            txtSearcher.Enabled = True
            btnLoadAll.Enabled = True
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&New Employee Details"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' Resets the entry panel between records. Address, city, email, phone, last name and several
    ''' other boxes are filled with "X", and middle name with ".", so those fields are not empty.
    ''' employeeFormComplete therefore passes on a cleared form as soon as name, title, department
    ''' and staff type are supplied.
    ''' </summary>
    Private Sub cleaner()
        txtname.Text = ""
        txtAddress.Text = "X"
        txtCity.Text = "X"
        txtEmail.Text = "X"
        txtEmail.BackColor = Color.White
        txtPhone.Text = "X"
        txtLastname.Text = "X"
        PicEmployee.Image = Nothing
        picSignature.Image = Nothing
        txtMiddleName.Text = "."

        txtNextOfKin.Text = "X"
        txtIDNo.Text = "X"
        txtIDType.Text = "X"
        txtEmployeeSSNo.Text = ""
        txtEmployeeTIN.Text = ""
        ' The default date of birth is exactly 18 years before today. For example, clearing on 15
        ' March gives 15 March of the year 18 years back, and this is still earlier than today for
        ' the myerrors check.
        dtpDOB.Value = Now.Date.AddYears(-18)
        dtpDOE.Value = Now.Date
        txtCertificates.Text = ""
        txtStaffNo.Text = ""

        ' The combos are reloaded, which also drops their previous selections and items.
        loadcombos()
        dtpTerminationDate.Value = "01-01-2001"
        ' These ids feed employeeFromForm directly, so zeroing them here keeps the next save from
        ' inheriting the last record's classification or termination reason.
        PositionClassificationID = 0
        TerminationreasonID = 0
        dgvAcademic.Rows.Clear()
        dgvProffesion.Rows.Clear()
        txtPhone2.Text = "X"
        dtpDate1stAppoint.Value = "01-01-2001"
        dtpDateOfCurrentAppoint.Value = "01-01-2001"
        txtMaidenName.Text = ""
        chkbxNonResident.Checked = False
        chkbxSecondaryJob.Checked = False
        txtDigitalAddress.Text = "X"
        txtResidentialAddress.Text = "X"
    End Sub
    ''' <summary>
    ''' Dispatches on btnAdd's caption. The captions must match the Case strings exactly, ampersands
    ''' included, or the click does nothing.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&New Employee Details"
                ' Starting a new record selects the first tab, disables the history panel, locks
                ' the staff status to ACTIVE and disables search.
                navEmployeeDetails.SelectedIndex = 0
                pnlMain.Enabled = True
                btnAdd.Text = "&Save Employee Details"
                txtname.Focus()
                btnExit.Text = "&Cancel"
                pnlHistory.Enabled = False
                btnLoadAll.Enabled = False
                txtSearcher.Enabled = False
                lblSaveResults.Text = ""
                txtStaffNo.Text = ""
                cboStaffStatus.Text = "ACTIVE"
                cboStaffStatus.Enabled = False

            Case "&Edit Employee Details"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update Employee Details"
                txtname.Focus()
                btnExit.Text = "&Cancel"
                btnLoadAll.Enabled = False
                txtSearcher.Enabled = False
            Case "&Update Employee Details"
                ' Or evaluates all three checks. The save or update runs only when none of the
                ' three texts is rejected by IsInvalidCharacter.
                If IsInvalidCharacter(txtname.Text) Or
                 IsInvalidCharacter(txtAddress.Text) Or
                 IsInvalidCharacter(txtCity.Text) Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information, "Invalid Character")
                Else
                    updateInfo()
                End If

            Case "&Save Employee Details"


                If IsInvalidCharacter(txtname.Text) Or
                 IsInvalidCharacter(txtAddress.Text) Or
                 IsInvalidCharacter(txtCity.Text) Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information, "Invalid Character")
                Else
                    saveInfo()
                End If


        End Select
    End Sub
    ''' <summary>
    ''' Builds one exam object per grid row and tags each with the current empID. The loop stops at
    ''' RowCount - 2 because the last row is taken to be the new-row placeholder. For example, 3
    ''' typed rows plus the placeholder give RowCount 4, and rows 0 to 2 are read.
    ''' </summary>
    Private Function GetExamlst() As List(Of ExamsEducationValueUpdatedEventArgs)
        Dim lst As New List(Of ExamsEducationValueUpdatedEventArgs)
        For row As Short = 0 To dgvAcademic.RowCount - 2
            Dim emp = New ExamsEducationValueUpdatedEventArgs
            With emp
                .Employeeid = CStr(empID)

                ' Text cells are checked only against DBNull. Date and id cells are also checked
                ' against Nothing, which is what an untouched cell in a typed row holds.
                If dgvAcademic.Item("txtExaminingAuthority", row).Value Is DBNull.Value Then
                    .ExamBody = ""
                Else
                    .ExamBody = dgvAcademic.Item("txtExaminingAuthority", row).Value
                End If
                ' An empty start date becomes "01-01-2001", the same default cleaner uses for the
                ' form's date pickers.
                If dgvAcademic.Item("FromDate", row).Value Is DBNull.Value OrElse dgvAcademic.Item("FromDate", row).Value Is Nothing Then
                    .FromDate = "01-01-2001"
                Else
                    .FromDate = dgvAcademic.Item("FromDate", row).Value
                End If


                If dgvAcademic.Item("txtDateAttended", row).Value Is DBNull.Value OrElse dgvAcademic.Item("txtDateAttended", row).Value Is Nothing Then
                    .Examsdate = "01-01-2001"
                Else
                    .Examsdate = dgvAcademic.Item("txtDateAttended", row).Value

                End If

                If dgvAcademic.Item("txtExamsTitle", row).Value Is DBNull.Value Then
                    .Examstitle = ""
                Else
                    .Examstitle = dgvAcademic.Item("txtExamsTitle", row).Value
                End If


                If dgvAcademic.Item("txtResult", row).Value Is DBNull.Value Then
                    .Examsresult = ""
                Else
                    .Examsresult = dgvAcademic.Item("txtResult", row).Value
                End If


                ' A row with no id gets 0. Rows loaded by selectExamsEducationLv carry their Id in
                ' this column.
                If dgvAcademic.Item("txtExamID", row).Value Is DBNull.Value Then
                    .Id = 0
                ElseIf dgvAcademic.Item("txtExamID", row).Value Is Nothing Then
                    .Id = 0
                Else
                    .Id = dgvAcademic.Item("txtExamID", row).Value
                End If

            End With
            lst.Add(emp)
        Next
        Return lst
    End Function
    ''' <summary>
    ''' Mirrors GetExamlst for dgvProffesion. It reads rows 0 to RowCount - 2 to skip the
    ''' placeholder row, gives a missing date "01-01-2001" and a missing id 0.
    ''' </summary>
    Private Function Gethigherlst() As List(Of HigherEducationValueUpdatedEventArgs)
        Dim lst As New List(Of HigherEducationValueUpdatedEventArgs)
        For row As Short = 0 To dgvProffesion.RowCount - 2
            Dim higherEmp = New HigherEducationValueUpdatedEventArgs
            With higherEmp
                .Employeeid = CStr(empID)

                If dgvProffesion.Item("txtNameOfInstitution", row).Value Is DBNull.Value Then
                    .Higherschool = ""
                Else
                    .Higherschool = dgvProffesion.Item("txtNameOfInstitution", row).Value
                End If

                If dgvProffesion.Item("txtDate", row).Value Is DBNull.Value OrElse dgvProffesion.Item("txtDate", row).Value Is Nothing Then
                    .Todate = "01-01-2001"
                Else
                    .Todate = dgvProffesion.Item("txtDate", row).Value

                End If

                If dgvProffesion.Item("txtPIN", row).Value Is DBNull.Value Then
                    .HigherPIN = ""
                Else
                    .HigherPIN = dgvProffesion.Item("txtPIN", row).Value
                End If

                If dgvProffesion.Item("txtQualification", row).Value Is DBNull.Value Then
                    .Higherqulification = ""
                Else
                    .Higherqulification = dgvProffesion.Item("txtQualification", row).Value
                End If
                If dgvProffesion.Item("txtProffesionalID", row).Value Is DBNull.Value Then
                    .Id = 0
                ElseIf dgvProffesion.Item("txtProffesionalID", row).Value Is Nothing Then
                    .Id = 0
                Else
                    .Id = dgvProffesion.Item("txtProffesionalID", row).Value
                End If
            End With
            lst.Add(higherEmp)
        Next
        Return lst
    End Function
    ''' <summary>
    ''' The worker timer acts as a one-shot: its first tick blanks both result labels and stops the
    ''' timer until the next Start.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""

        worker.Stop()
    End Sub
    ''' <summary>
    ''' "E&amp;xit" closes the form. Any other caption, in practice "&amp;Cancel" during add or
    ''' edit, discards the entry through cleaner and restores the idle button and search state.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit" 'close this form
                Me.Close()


            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&New Employee Details"
                btnExit.Text = "E&xit"
                txtSearcher.Enabled = True
                btnLoadAll.Enabled = True
                btnDelete.Enabled = False
        End Select

    End Sub
    Private Sub tmrSearcher_Tick(sender As Object, e As EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub
    Private Sub btnLoadAll_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Only a Yes answer deletes. The worker is started afterwards so the result text clears after
    ''' one tick.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim result As DialogResult = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")
        If result = DialogResult.Yes Then
            deleteInfo()
            worker.Start()
        End If
    End Sub
    ''' <summary>
    ''' Puts the panel straight into update mode for the shown record, with the same control changes
    ''' as the "&amp;Edit" case in btnAdd_Click.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs)
        pnlMain.Enabled = True
        btnAdd.Text = "&Update Employee Details"
        txtname.Focus()
        btnExit.Text = "&Cancel"
        btnLoadAll.Enabled = False
        txtSearcher.Enabled = False
    End Sub

    ''' <summary>
    ''' Requires search text before querying. Pressing Enter in txtSearcher routes here through
    ''' PerformClick.
    ''' </summary>
    Private Sub btnLoadAll_Click_1(sender As Object, e As EventArgs) Handles btnLoadAll.Click
        Try
            If txtSearcher.Text = "" Then
                MessageBox.Show("Please enter name or number of employee", "Search", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                fill_Listview(txtSearcher.Text)
            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' On load, the payroll page is shown only when Payroll is True. The employee list and combos
    ''' are then filled.
    ''' </summary>
    Private Sub Addemployees_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Payroll = True Then
            Me.krPagePayroll.Visible = True
        End If

        fillEmployees()
        loadcombos()
        ' While the first-appointment picker still holds the "01-01-2001" default, it takes the
        ' date-of-employment value instead.
        If dtpDate1stAppoint.Value.Date = "01-01-2001" Then
            dtpDate1stAppoint.Value = dtpDOE.Value.Date
        End If

    End Sub
    ''' <summary>
    ''' Each combo is passed to a method on cb. The positions list feeds both
    ''' cboPositionOn1stAppoint and cboTitle, and cboTitle's text is a required field in
    ''' employeeFormComplete.
    ''' </summary>
    Private Sub loadcombos()
        Call cb.loadempbanks(Me.cboBank1)
        Call cb.loadlocations(Me.cboLocation)
        Call cb.loaddepts(Me.cboDepartment)
        Call cb.loadEmployeeStaffType(Me.cboStaffType)
        Call cb.loadPayGrade(Me.cboPayGrade)
        Call cb.loadPositionClassification(Me.cboClassification)
        Call cb.loadTerminationReason(Me.cboTerminationReason)
        Call cb.loadPositions(Me.cboPositionOn1stAppoint)
        Call cb.loadPositions(Me.cboTitle)
    End Sub
    ''' <summary>
    ''' Fills the history tab's three combos by the same calls used for the main panel.
    ''' </summary>
    Private Sub loadhistorycombos()

        Call cb.loadEmployeeStaffType(Me.cboTrackEmploymentType)
        Call cb.loadPositionClassification(Me.cboTrackClassification)
        Call cb.loadPositions(cboTrackPosition)
    End Sub
    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
        End If
        ' The Delete key reuses the delete button's click. PerformClick has no effect while
        ' btnDelete is disabled, so this only deletes when a record is loaded for editing.
        If e.KeyCode = Keys.Delete Then
            btnDelete.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Sets or clears the error icon beside each checked control. It only flags fields and does not
    ''' block saving; employeeFormComplete makes that decision.
    ''' </summary>
    Private Sub myerrors()
        If txtname.Text = "" Then
            ErrorProvider1.SetError(txtname, "Please Enter Agents company name")
        Else
            ErrorProvider1.SetError(txtname, "")
        End If
        If txtAddress.Text = "" Then
            ErrorProvider1.SetError(txtAddress, "Please enter agents address")
        Else
            ErrorProvider1.SetError(txtAddress, "")
        End If

        If txtCity.Text = "" Then
            ErrorProvider1.SetError(txtCity, "Please enter city")
        Else
            ErrorProvider1.SetError(txtCity, "")
        End If
        If txtPhone.Text = "" Then
            ErrorProvider1.SetError(txtPhone, "Please enter phone number")
        Else
            ErrorProvider1.SetError(txtPhone, "")
        End If

        ' The date of birth must be strictly before today, so a date equal to today is flagged.
        If dtpDOB.Value.Date < Now.Date Then
            ErrorProvider1.SetError(dtpDOB, "")
        Else
            ErrorProvider1.SetError(dtpDOB, "Please provide DOB")
        End If
        If dtpDate1stAppoint.Value.Date > Now.Date Then
            ErrorProvider1.SetError(dtpDate1stAppoint, "Is Employment Date in the future?")
        Else
            ErrorProvider1.SetError(dtpDate1stAppoint, "")
        End If

        ' An icon shows while neither sex button is checked. employeeFromForm still stores
        ' "FEMALE" whenever rbMale is unchecked.
        If rbFemale.Checked = False And rbMale.Checked = False Then
            ErrorProvider1.SetError(rbFemale, "Please choose sex")
            ErrorProvider1.SetError(rbFemale, "Please choose sex")
        Else
            ErrorProvider1.SetError(rbFemale, "")
            ErrorProvider1.SetError(rbFemale, "")
        End If

    End Sub
    ''' <summary>
    ''' Enter in the search box runs the same path as clicking btnLoadAll. That path does nothing
    ''' while btnLoadAll is disabled during add or edit.
    ''' </summary>
    Private Sub txtSearcher_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearcher.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnLoadAll.PerformClick()
        End If
    End Sub

#Region "Save and update"

    ''' <summary>
    ''' Shared by fill_Listview, fillEmployees and fillEmployeesInActive, each of which replaces it
    ''' with the list it loads.
    ''' </summary>
    Dim earrlst As ArrayList

    ''' <summary>
    ''' Builds the employee shown on the form. Location, department and staff type come from their
    ''' combos; classification, pay grade and termination reason from the ids their combos set.
    ''' </summary>
    Private Function employeeFromForm() As employee
        ' The record is keyed by empID. For a new employee this is whatever empID holds before
        ' addemployeeNew returns the new id.
        Dim emp As New employee(empID)
        With emp
            ' When a combo has no selection, TryCast gives Nothing and a placeholder with id 0 is
            ' sent instead.
            .Location = If(TryCast(cboLocation.SelectedItem, location), New location(0, "", False, False))
            .Dept = If(TryCast(cboDepartment.SelectedItem, dept), New dept(0, "", Nothing))
            .StaffType = If(TryCast(cboStaffType.SelectedItem, employeeStaffType), New employeeStaffType(0, ""))
            .PositionClassification = New positionclassification(PositionClassificationID, "")
            .Paygrade = New paygrade(paygradeID, "", 0)
            .Terminationreason = New terminationreason(TerminationreasonID, "")
            .Name = txtname.Text
            .LastName = txtLastname.Text
            .Middlename = txtMiddleName.Text
            .MaidenName = txtMaidenName.Text
            .address = txtAddress.Text
            .city = txtCity.Text
            .phone = txtPhone.Text
            .Phone1 = txtPhone2.Text
            .email = txtEmail.Text
            .Title = cboTitle.Text
            ' Any state other than rbMale checked is stored as "FEMALE".
            .Gender = IIf(rbMale.Checked, "MALE", "FEMALE")
            .MaritalStatus = cboMaritalStatus.Text
            .DOB = dtpDOB.Value
            .DOE = dtpDOE.Value
            .Picture = arrImage
            .Signature = SigPic
            .StaffNo = txtStaffNo.Text
            .Status = cboStaffStatus.Text
            .NextOfKin = txtNextOfKin.Text
            .NextOfKinPhone = txtNextOfKinPhone.Text
            .Certificate = txtCertificates.Text
            .TIN = txtEmployeeTIN.Text
            .SSNO = txtEmployeeSSNo.Text
            .IDNo = txtIDNo.Text
            .IDTYpe = txtIDType.Text
            .Hometown = txtHometown.Text
            .ResidentialAddress = txtResidentialAddress.Text
            .DigitalAddress = txtDigitalAddress.Text
            .NonResident = chkbxNonResident.Checked
            .SecondaryJob = chkbxSecondaryJob.Checked
            .DateOf1stAppoint = dtpDate1stAppoint.Value
            .PositionOn1stAppointment = cboPositionOn1stAppoint.Text
            .DateOfCurrentAppointment = dtpDateOfCurrentAppoint.Value
            .TerminationDate = dtpTerminationDate.Value
            ' Both education lists are read from the grids at build time, so they include any
            ' unsaved rows typed into them.
            .higherlst = Gethigherlst()
            .examslst = GetExamlst()
        End With
        Return emp
    End Function

    ''' <summary>
    ''' Refuses a record without name, address, city, phone, title, department or staff type.
    ''' </summary>
    Private Function employeeFormComplete() As Boolean
        ' myerrors runs first so the error icons update even when the check below fails.
        myerrors()
        If txtname.Text = "" Or txtAddress.Text = "" Or txtCity.Text = "" Or txtPhone.Text = "" Or cboTitle.Text = "" Or cboDepartment.Text = "" Or cboStaffType.Text = "" Then
            lblSaveResults.Text = "Value required"
            worker.Start()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Adds a new employee. On success it refreshes the list, clears the form and returns to the
    ''' idle state. On failure the panel stays editable so the entry can be corrected.
    ''' </summary>
    Private Sub saveInfo()
        Try
            If Not employeeFormComplete() Then Exit Sub
            ' empID takes the returned id, and a value above zero counts as success. The id is
            ' stored even when the save fails.
            empID = employeeFromForm().addemployeeNew
            If empID > 0 Then
                lblSaveResults.Text = "Save Successful"
                fillEmployees()
                cleaner()
            Else
                lblSaveResults.Text = "Save Unsuccessfull"
                worker.Start()
                Exit Sub
            End If
            worker.Start()
            pnlMain.Enabled = False
            btnAdd.Text = "&New Employee Details"
            btnExit.Text = "E&xit"
            txtSearcher.Enabled = True
            btnLoadAll.Enabled = True
            btnDelete.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as saveInfo, but it edits the record for empID and success is the Boolean returned
    ''' by editemployeeNew.
    ''' </summary>
    Private Sub updateInfo()
        Try
            If Not employeeFormComplete() Then Exit Sub
            If employeeFromForm().editemployeeNew Then
                lblSaveResults.Text = "Update Successful"
                fillEmployees()
                cleaner()
            Else
                lblSaveResults.Text = "Update Unsuccessfull"
                worker.Start()
                Exit Sub
            End If
            worker.Start()
            pnlMain.Enabled = False
            btnAdd.Text = "&New Employee Details"
            btnExit.Text = "E&xit"
            txtSearcher.Enabled = True
            btnLoadAll.Enabled = True
            btnDelete.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region
End Class
