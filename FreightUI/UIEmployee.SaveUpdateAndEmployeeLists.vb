' Drives the add, edit, delete and listing workflow of an employee maintenance form. The caption
' of btnAdd acts as the mode switch. A click either unlocks pnlMain or runs a character check and
' then calls saveInfo or updateInfo, which copy the controls into an employee object and persist
' it. Those methods and deleteInfo share the form-level empID. On success they refresh
' lvAllEmployees, clear the inputs through cleaner and restore the idle captions. Result messages
' go to lblSaveResults, and the worker timer blanks them on its next tick.
Imports LansaVex
Partial Public Class UIEmployee
    Inherits System.Windows.Forms.Form

    Private Sub saveInfo()
        Try
            myerrors()
            Try

            Catch ex As Exception
            End Try
            ' The add path requires title, department and staff type as well as the contact
            ' fields. Location is not required, which is why the location branch below accepts a
            ' blank combo.
            If txtname.Text = "" Or txtAddress.Text = "" Or txtCity.Text = "" Or txtPhone.Text = "" Or cboTitle.Text = "" Or cboDepartment.Text = "" Or cboStaffType.Text = "" Then
                lblSaveResults.Text = "Value required"
                worker.Start()
                Exit Sub
            End If


            ' Rejects a future birth date, a birth date fewer than 4840 days before today, or a
            ' future employment date. For example, a DOB 4000 days back gives Days = 4000, which
            ' is below 4840, so the save stops with the date message.
            If dtpDOB.Value.Date > Now.Date Or (Now - dtpDOB.Value.Date).Days < 4840 Or dtpDOE.Value.Date > Now.Date Then
                lblSaveResults.Text = "Provide correct dates"
                worker.Start()
                Exit Sub
            End If

            ' Related records travel only as ids. Each is rebuilt below from the selected combo
            ' item's id, with the remaining arguments left empty, zero or False.
            Dim loc As New location(0, "", False, False), department As New dept(0, "", Nothing)
            Dim empEmploymentType As New employeeEmploymentType(0, "")
            Dim empStaffType As New employeeStaffType(0, "")
            Dim emp As New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)

            ' A blank location becomes id 0. If the combo has text but no SelectedItem, the cast
            ' yields Nothing and reading locationid throws, so the outer Catch ends the method
            ' without a message.
            If cboLocation.Text = "" Then
                loc = New location(0, "", False, False)
            Else
                loc = New location(CType(Me.cboLocation.SelectedItem, location).locationid, "", False, False)
            End If

            If cboDepartment.Text = "" Then
                department = New dept(0, "", Nothing)
            Else
                department = New dept(CType(Me.cboDepartment.SelectedItem, dept).deptid, "", Nothing)
            End If


            If cboStaffType.Text = "" Then
                empStaffType = New employeeStaffType(0, "")
            Else
                empStaffType = New employeeStaffType(CType(Me.cboStaffType.SelectedItem, employeeStaffType).employeeStaffTypeid, "")
            End If

            With emp
                ' PositionClassificationID and paygradeID are form-level fields. cleaner resets
                ' PositionClassificationID to 0 after each successful save.
                .PositionClassification = New positionclassification(PositionClassificationID, "")
                .LastName = Me.txtLastname.Text
                .DOB = Me.dtpDOB.Value
                .Gender = IIf(Me.rbMale.Checked, "MALE", "FEMALE")
                .MaritalStatus = Convert.ToString(Me.cboMaritalStatus.SelectedItem)
                .DOE = Me.dtpDOE.Value
                .Middlename = Me.txtMiddleName.Text
                .Location = loc
                .Dept = department
                .Name = Me.txtname.Text
                .address = Me.txtAddress.Text.ToUpper
                .city = Me.txtCity.Text
                .phone = Me.txtPhone.Text
                .email = Me.txtEmail.Text
                .Title = Me.cboTitle.Text
                ' Picture takes the form-level arrImage. updateInfo never assigns Picture.
                .Picture = arrImage
                .StaffNo = txtStaffNo.Text
                .NextOfKin = txtNextOfKin.Text
                .NextOfKinPhone = txtNextOfKinPhone.Text
                .Status = Me.cboStaffStatus.Text
                .StaffType = empStaffType
                .Paygrade = New paygrade(paygradeID, "", 0)
                .TIN = txtTIN.Text
                .Certificate = txtCertificates.Text
            End With

            ' addemployee's return is treated as the new key: a value above 0 means success. The
            ' value is kept in empID, which the salary and edit methods read.
            empID = emp.addemployee
            If empID > 0 Then
                lblSaveResults.Text = "Save Successful"
                ' The list is reloaded before cleaner so the new row shows; cleaner then reloads
                ' the combos.
                fillEmployees()
                cleaner()
            Else
                lblSaveResults.Text = "Save Unsuccessfull"
                worker.Start()
                Exit Sub
            End If

            ' Returns the form to idle mode: the panel is locked, the captions are restored so the
            ' next btnAdd click starts a fresh add, and search and load are re-enabled.
            worker.Start()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            txtSearcher.Enabled = True
            btnLoadAll.Enabled = True
            btnDelete.Enabled = False
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Attaches salary details to the employee whose id is in empID, so empID must already hold a
    ''' saved or selected record. The employee object here is a blank shell carrying only that id.
    ''' </summary>
    Private Sub saveSalaryInfo()
        Try
            Dim payrollsal As New payrollsalary(Nothing, 0, "", "", Nothing, Nothing, True, True, True, 0, "", "")
            Dim emp As New employee(empID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            ' The bank is read straight from cboBank1.SelectedItem with no blank check. With
            ' nothing selected, the member access throws and the Catch ends the method silently.
            Dim bank As New empbank(CType(cboBank1.SelectedItem, empbank).empbankid, "", 0)
            ' A blank branch falls back to branch id 1 rather than 0.
            If cboBranch.Text = "" Then
                Dim bankBranch As New empbankbranch(1, "", Nothing, "")
                payrollsal.EmpBankBranch = bankBranch
            Else
                Dim bankBranch As New empbankbranch(CType(cboBranch.SelectedItem, empbankbranch).branchid, "", Nothing, "")
                payrollsal.EmpBankBranch = bankBranch
            End If
            payrollsal.EmpBank = bank
            payrollsal.employee = emp
            ' An empty SSF number is stored as the literal "None".
            If txtSSFNo.TextLength > 0 Then
                payrollsal.ssfno = Me.txtSSFNo.Text
            Else
                payrollsal.ssfno = "None"
            End If
            payrollsal.accountno = Me.txtAccountNo.Text
            If payrollsal.addpayrollsalaryEmp = True Then
                lblSaveResults.Text = "Salary Info Save Successful"
            Else
                lblSaveResults.Text = "Salary Info Save unSuccessful"
            End If
            worker.Start()
            ' Only this add path clears the form afterwards; updateSalaryInfo leaves the inputs in
            ' place.
            cleaner()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Writes the loaded record back under empID. It checks only name, address, city and phone, and
    ''' performs no date check, unlike saveInfo.
    ''' </summary>
    Private Sub updateInfo()
        Try
            myerrors()
            If txtname.Text = "" Or txtAddress.Text = "" Or txtCity.Text = "" Or txtPhone.Text = "" Then
                lblSaveResults.Text = "Value required"
                worker.Start()
                Exit Sub
            End If

            Try

            Catch ex As Exception
            End Try
            Dim emp As New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            Dim empStaffType As New employeeStaffType(0, "")
            ' Location and department come from SelectedItem with no blank check. An empty combo
            ' throws, and the outer Catch ends the update with no message.
            Dim loc As New location(CType(Me.cboLocation.SelectedItem, location).locationid, "", False, False)
            Dim department As New dept(CType(Me.cboDepartment.SelectedItem, dept).deptid, "", Nothing)

            If cboStaffType.Text = "" Then
                empStaffType = New employeeStaffType(0, "")
            Else
                empStaffType = New employeeStaffType(CType(Me.cboStaffType.SelectedItem, employeeStaffType).employeeStaffTypeid, "")
            End If
            With emp
                .PositionClassification = New positionclassification(PositionClassificationID, "")
                ' Only the update path sends the termination date and reason. cleaner resets
                ' TerminationreasonID to 0 and the termination picker to a fixed value.
                .TerminationDate = Me.dtpTerminationDate.Value.Date
                .Terminationreason = New terminationreason(TerminationreasonID, "")
                ' employeeid decides which row editemployee changes; it overwrites the
                ' constructor's 0.
                .employeeid = empID
                .LastName = Me.txtLastname.Text
                .DOB = Me.dtpDOB.Value
                .Gender = IIf(Me.rbMale.Checked, "MALE", "FEMALE")
                .MaritalStatus = Convert.ToString(Me.cboMaritalStatus.SelectedItem)
                .DOE = Me.dtpDOE.Value
                .Middlename = Me.txtMiddleName.Text
                .Paygrade = New paygrade(paygradeID, "", 0)
                .Location = loc
                .Dept = department
                .Name = Me.txtname.Text
                .address = Me.txtAddress.Text.ToUpper
                .city = Me.txtCity.Text
                .phone = Me.txtPhone.Text
                .email = Me.txtEmail.Text
                .Title = Me.cboTitle.Text
                .StaffNo = txtStaffNo.Text
                .NextOfKin = txtNextOfKin.Text
                .NextOfKinPhone = txtNextOfKinPhone.Text
                .StaffType = empStaffType
                .TIN = txtTIN.Text
                .Status = Me.cboStaffStatus.Text
                .Certificate = Me.txtCertificates.Text
            End With

            ' On success the list is reloaded and the form returns to idle mode. On failure the
            ' method exits early, leaving the panel open and the caption at "&Update" so the user
            ' can retry.
            If emp.editemployee Then
                lblSaveResults.Text = "Update Successful"
                fillEmployees()
            Else
                lblSaveResults.Text = "Update Unsuccessful"
                worker.Start()
                Exit Sub
            End If
            txtSearcher.Enabled = True
            btnLoadAll.Enabled = True
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Builds the same salary object as saveSalaryInfo but calls editpayrollsalaryEmp and does not
    ''' clear the form.
    ''' </summary>
    Private Sub updateSalaryInfo()
        Try
            Dim payrollsal As New payrollsalary(Nothing, 0, "", "", Nothing, Nothing, True, True, True, 0, "", "")
            Dim emp As New employee(empID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            Dim bank As New empbank(CType(cboBank1.SelectedItem, empbank).empbankid, "", 0)
            If cboBranch.Text = "" Then
                Dim bankBranch As New empbankbranch(1, "", Nothing, "")
                payrollsal.EmpBankBranch = bankBranch
            Else
                Dim bankBranch As New empbankbranch(CType(cboBranch.SelectedItem, empbankbranch).branchid, "", Nothing, "")
                payrollsal.EmpBankBranch = bankBranch
            End If
            payrollsal.EmpBank = bank
            payrollsal.employee = emp
            If txtSSFNo.TextLength > 0 Then
                payrollsal.ssfno = Me.txtSSFNo.Text
            Else
                payrollsal.ssfno = "None"
            End If
            payrollsal.accountno = Me.txtAccountNo.Text
            If payrollsal.editpayrollsalaryEmp = True Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            worker.Start()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Searches and shows the matches, keeping them in _ar as well. An empty search string is
    ''' turned into a single space before searchemployee is called, so "" is never passed on.
    ''' </summary>
    Private Sub fill_Listview(ByVal value As String)
        Try
            Dim emp As New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            If value = "" Then
                value = " "
            Else
                value = value
            End If
            _ar = emp.searchemployee(value)
            lvAllEmployees.SetObjects(_ar)

        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Loads the full list from selectemployee. lblTotalEmp is read from the list view after
    ''' SetObjects, so the count matches what is displayed.
    ''' </summary>
    Private Sub fillEmployees()
        Try
            Dim emp As New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            _ar = emp.selectemployee

            lvAllEmployees.SetObjects(_ar)
            lblTotalEmp.Text = lvAllEmployees.Items.Count
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Works like fillEmployees but loads selectInActiveEmployee. Both replace _ar, so whichever
    ''' ran last defines the current list.
    ''' </summary>
    Private Sub fillEmployeesInActive()
        Try
            Dim emp As New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            _ar = emp.selectInActiveEmployee
            lvAllEmployees.SetObjects(_ar)
            lblTotalEmp.Text = lvAllEmployees.Items.Count
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Deletes the record in empID. A deleteemployee result of 0 counts as failure and any other
    ''' value as success. Only success returns the form to idle mode; btnDelete_Click starts worker
    ''' after this call either way, so the message is cleared on the next tick.
    ''' </summary>
    Private Sub deleteInfo()
        Dim emp As New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
        emp.employeeid = empID 'the id of the object i want to delete'
        If emp.deleteemployee() = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
            worker.Start()
        Else
            lblSaveResults.Text = "Delete Successful"
            txtSearcher.Enabled = True
            btnLoadAll.Enabled = True
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Blanks the inputs, sets both date pickers to today and calls loadcombos to repopulate the
    ''' combo boxes. It also zeroes PositionClassificationID and TerminationreasonID so the next
    ''' save does not carry over the previous record's values.
    ''' </summary>
    Private Sub cleaner()
        txtname.Text = ""
        txtAddress.Text = ""
        txtCity.Text = ""
        txtEmail.Text = ""
        txtEmail.BackColor = Color.White
        txtAddress.Text = ""
        txtPhone.Text = ""
        txtLastname.Text = ""
        PicStudent.Image = Nothing
        txtMiddleName.Text = ""
        txtPassportNo.Text = ""
        txtNextOfKin.Text = ""
        txtDriverLicense.Text = ""
        dtpDOB.Value = Now.Date
        dtpDOE.Value = Now.Date
        txtCertificates.Text = ""
        txtStaffNo.Text = ""
        loadcombos()
        ' Assigns a string, which VB converts to a Date using the current culture.
        dtpTerminationDate.Value = "01-01-2001"
        PositionClassificationID = 0
        TerminationreasonID = 0
    End Sub
    ''' <summary>
    ''' The caption is the form's mode. "&amp;Add" opens a blank form with status fixed to ACTIVE
    ''' and locked, and "&amp;Edit" opens the loaded record. "&amp;Save" and "&amp;Update" run the
    ''' character check on name, address and city, then persist. The captions set elsewhere must
    ''' match these literals exactly, ampersands included.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text

            Case "&Add"
                pnlMain.Enabled = True : btnAdd.Text = "&Save" : txtname.Focus()
                btnExit.Text = "&Cancel" : btnLoadAll.Enabled = False : txtSearcher.Enabled = False : lblSaveResults.Text = "" : txtStaffNo.Text = "" : cboStaffStatus.Text = "ACTIVE" : cboStaffStatus.Enabled = False

            Case "&Edit"
                pnlMain.Enabled = True : btnAdd.Text = "&Update" : txtname.Focus()
                btnExit.Text = "&Cancel" : btnLoadAll.Enabled = False : txtSearcher.Enabled = False

            Case "&Update"
                If IsInvalidCharacter(txtname.Text) Or IsInvalidCharacter(txtAddress.Text) Or IsInvalidCharacter(txtCity.Text) Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Invalid Character")
                Else
                    updateInfo()
                End If


            Case "&Save"
                If IsInvalidCharacter(txtname.Text) Or IsInvalidCharacter(txtAddress.Text) Or IsInvalidCharacter(txtCity.Text) Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Invalid Character")
                Else
                    saveInfo()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' worker acts as a one-shot timer: each Start keeps a message visible until the next tick,
    ''' which blanks both result labels and stops the timer.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = "" : lblResults.Text = "" : worker.Stop()
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Selects on a Boolean. The idle caption closes the form, while "&Cancel" discards the
        ' edit and restores the same idle state that successful saves and deletes leave behind.
        Select Case btnExit.Text = "E&xit"
            Case True 'close the form
                Me.Close()
            Case False 'close the panels, clean and liberate the controls
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                txtSearcher.Enabled = True
                btnLoadAll.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' tmrSearcher only stops itself on its first tick.
    ''' </summary>
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub
    Private Sub btnLoadAll_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' worker is started after deleteInfo whatever the outcome, so the result message is
        ' cleared on the next tick.
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then deleteInfo() : worker.Start()
    End Sub

    ''' <summary>
    ''' Puts the form straight into update mode for the loaded record, skipping the "&amp;Edit"
    ''' step, so the next btnAdd click calls updateInfo.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        pnlMain.Enabled = True : btnAdd.Text = "&Update" : txtname.Focus()
        btnExit.Text = "&Cancel" : btnLoadAll.Enabled = False : txtSearcher.Enabled = False

    End Sub

End Class
