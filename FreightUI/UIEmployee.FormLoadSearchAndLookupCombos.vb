' Runs the employee maintenance form: searching and listing employees, filling the lookup combo
' boxes, and copying a selected employee into the edit controls. On load the employee list is
' filled first, then the lookups. Each lookup "add" button opens its dialog modally and then
' reloads that one combo, so new entries appear. Clicking or arrowing through lvAllEmployees
' reloads the combos and then copies the selected employee object into the controls. That step
' also sets form-level state such as empID, paygradeID and _committedStaffStatus, which the status
' and lookup selection handlers later read or overwrite.
Imports System.Windows.Forms
Imports FreightUI.ModMain
Imports LansaVex
Imports MaskedTextBox
Imports System.IO
Imports ComponentFactory.Krypton.Toolkit
Imports System.Threading.Tasks
Imports Stimulsoft.Base

Partial Public Class UIEmployee
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An empty search box shows a prompt and stops; any other text goes to fill_Listview, and any
    ''' exception from it is swallowed by the empty Catch.
    ''' </summary>
    Private Sub btnLoadAll_Click_1(sender As Object, e As EventArgs) Handles btnLoadAll.Click
        Try
            If txtSearcher.Text = "" Then
                MessageBox.Show("Please enter name or number of employee", "Search", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            Else
                fill_Listview(txtSearcher.Text)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' fillEmployees runs before loadcombos, so the list is populated even when a lookup load is
    ''' slow.
    ''' </summary>
    Private Sub Addemployees_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fillEmployees()
        loadcombos()
    End Sub
    ''' <summary>
    ''' The same seven cb calls are repeated after each lookup dialog and at the start of
    ''' GetLVEmployeeObjects, so a combo added here also needs its reload in those places.
    ''' </summary>
    Private Sub loadcombos()
        cb.loadempbanks(Me.cboBank1)
        cb.loadlocations(cboLocation)
        cb.loaddepts(cboDepartment)
        cb.loadEmployeeStaffType(cboStaffType)
        cb.loadPayGrade(cboPayGrade)
        cb.loadPositionClassification(cboClassification)
        cb.loadTerminationReason(cboTerminationReason)
    End Sub

    ''' <summary>
    ''' Only Delete does anything: it triggers btnDelete's Click. The Up/Down branch is empty.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        'UP AND DOWN ARROW KEYS
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
        End If
        If e.KeyCode = Keys.Delete Then
            btnDelete.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Each check either sets a message on its control or clears it with an empty string, which
    ''' removes the icon. Nothing is returned; only the ErrorProvider marks change.
    ''' </summary>
    Private Sub myerrors()
        If Me.txtname.Text = "" Then
            Me.ErrorProvider1.SetError(Me.txtname, "Please Enter Agents company name")
        Else
            Me.ErrorProvider1.SetError(Me.txtname, "")
        End If
        If Me.txtAddress.Text = "" Then
            Me.ErrorProvider1.SetError(Me.txtAddress, "Please enter agents address")
        Else
            Me.ErrorProvider1.SetError(Me.txtAddress, "")
        End If
        If Me.txtCity.Text = "" Then
            Me.ErrorProvider1.SetError(Me.txtCity, "Please enter city")
        Else
            Me.ErrorProvider1.SetError(Me.txtCity, "")
        End If
        If Me.txtPhone.Text = "" Then
            Me.ErrorProvider1.SetError(Me.txtPhone, "Please enter phone number")
        Else
            Me.ErrorProvider1.SetError(Me.txtPhone, "")
        End If
        ' A date equal to today counts as not supplied, so a DOB picker left at its default of
        ' today is flagged. DOE gets a question instead of a demand.
        If Me.dtpDOB.Value.Date = Now.Date Then
            Me.ErrorProvider1.SetError(Me.dtpDOB, "Please provide DOB")
        Else
            Me.ErrorProvider1.SetError(Me.dtpDOB, "")
        End If
        If Me.dtpDOE.Value.Date = Now.Date Then
            Me.ErrorProvider1.SetError(Me.dtpDOE, "Is Employment Date today?")
        Else
            Me.ErrorProvider1.SetError(Me.dtpDOE, "")
        End If

        ' The message is shown only on rbFemale when neither button is checked, and checking
        ' either one clears it.
        If Me.rbFemale.Checked = False And Me.rbMale.Checked = False Then
            Me.ErrorProvider1.SetError(Me.rbFemale, "Please choose sex")
            Me.ErrorProvider1.SetError(Me.rbFemale, "Please choose sex")
        Else
            Me.ErrorProvider1.SetError(Me.rbFemale, "")
            Me.ErrorProvider1.SetError(Me.rbFemale, "")
        End If

    End Sub

    Private Sub txtSearcher_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearcher.KeyUp
        ' Enter goes through btnLoadAll's Click, so the empty-text prompt applies here too.
        If e.KeyCode = Keys.Enter Then
            btnLoadAll.PerformClick()
        End If
    End Sub

    Private Sub btnDepartment_Click(sender As Object, e As EventArgs) Handles btnDepartment.Click
        ' ShowDialog blocks until UIDept closes, so the reload below picks up any departments
        ' added there.
        UIDept.ShowDialog()
        cb.loaddepts(cboDepartment)
    End Sub

    Private Sub btnLocation_Click(sender As Object, e As EventArgs) Handles btnLocation.Click
        UILocation.ShowDialog()
        cb.loadlocations(Me.cboLocation)
    End Sub

    Private Sub lvResults_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub lblloadimg_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblloadimg.LinkClicked
        Try

            Dim FileDlg As New OpenFileDialog
            FileDlg.Title = "Open Employee Picture File"
            FileDlg.FileName = ""
            ' FilterIndex is 1-based, so 2 makes "JPEGs|*.jpg" the default filter.
            FileDlg.InitialDirectory = "C:\"
            FileDlg.Filter = "All Files|*.*|JPEGs|*.jpg"
            FileDlg.FilterIndex = 2

            If FileDlg.ShowDialog() = DialogResult.OK Then
                With PicStudent
                    Dim oldImage As Image = .Image
                    .Image = Image.FromFile(FileDlg.FileName)
                    ' The previous image is disposed only after the PictureBox holds the new one,
                    ' so the control never shows a disposed image.
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                    .SizeMode = PictureBoxSizeMode.StretchImage
                End With
                lblfileName.Text = Path.GetFileName(FileDlg.FileName)
            End If
            ' This runs even when the dialog is cancelled and re-encodes whatever PicStudent
            ' currently shows. With no image, Save throws and the empty Catch ends the handler
            ' silently.
            Dim ms As New MemoryStream
            PicStudent.Image.Save(ms, Drawing.Imaging.ImageFormat.Jpeg)
            FileSize = ms.Length

            ' ToArray copies only the encoded JPEG, which is FileSize bytes long.
            arrImage = ms.ToArray()
            ms.Close()
            ' The limit is 43600 encoded bytes. A 50000-byte encoding clears the picture and
            ' arrImage, while FileSize keeps 50000. A 30000-byte encoding keeps both.
            If FileSize > 43600 Then
                MsgBox("File too big, should be below 40Kb", MsgBoxStyle.Information, "Image Size")
                Dim tooBigImage As Image = PicStudent.Image
                PicStudent.Image = Nothing
                tooBigImage.Dispose()
                arrImage = Nothing
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkRefresh_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefresh.LinkClicked
        Try
            fillEmployees()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the button, this has no empty-text guard, so clearing the box still calls
    ''' fill_Listview with an empty string.
    ''' </summary>
    Private Sub txtSearcher_TextChanged(sender As Object, e As EventArgs) Handles txtSearcher.TextChanged
        Try
            fill_Listview(txtSearcher.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboDepartment_Click(sender As Object, e As EventArgs) Handles cboDepartment.Click
        ' The department list is reloaded on every click of the combo, not only after the
        ' department dialog.
        cb.loaddepts(cboDepartment)
    End Sub

    Private Sub cboLocation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboLocation.SelectedIndexChanged

    End Sub

    Private Sub lnkActiveEmployees_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkActiveEmployees.LinkClicked
        ' This link loads the inactive employees. The lnkLoadActive link below returns to the
        ' normal list.
        fillEmployeesInActive()
    End Sub

    Private Sub lnkLoadActive_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadActive.LinkClicked
        fillEmployees()
    End Sub

    Private Sub btnStaffType_Click(sender As Object, e As EventArgs) Handles btnStaffType.Click
        UIEmployeeStaffType.ShowDialog()
        cb.loadEmployeeStaffType(cboStaffType)
    End Sub

    Private Sub lnkLoadExcel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadExcel.LinkClicked
        Dim X As New UIAddMultiEmployees
        ' The window is shown modelessly, so nothing here reloads the list after it closes.
        X.Show()
    End Sub

    ''' <summary>
    ''' Last status accepted by the status handler. An unsupported choice is reverted to this value.
    ''' </summary>
    Private _committedStaffStatus As String = ""

    ''' <summary>
    ''' Both events run this. Any text other than ACTIVE or INACTIVE is reverted. For example, with
    ''' "ACTIVE" committed, picking "ON LEAVE" shows the message and puts back "ACTIVE". Re-entry
    ''' from that Text change then passes the check. INACTIVE shows pnlTermination, which nothing
    ''' here hides again.
    ''' </summary>
    Private Sub cboStaffStatus_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboStaffStatus.SelectedIndexChanged, cboStaffStatus.SelectionChangeCommitted
        Dim newn As String
        newn = ""
        newn = cboStaffStatus.Text
        If cboStaffStatus.Text <> "INACTIVE" And cboStaffStatus.Text <> "ACTIVE" Then
            MsgBox("Please change status on Leave form")
            cboStaffStatus.Text = _committedStaffStatus
        ElseIf cboStaffStatus.Text = "INACTIVE" Or cboStaffStatus.Text = "RESIGNED" Then
            pnlTermination.Visible = True
        End If
        _committedStaffStatus = cboStaffStatus.Text
    End Sub

    Private Sub lvAllEmployees_KeyUp(sender As Object, e As KeyEventArgs) Handles lvAllEmployees.KeyUp
        ' Arrow keys re-run the click logic, so the detail fields follow keyboard selection.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvAllEmployees_Click(sender, e)
        End If
    End Sub

    Private Sub lvAllEmployees_DoubleClick(sender As Object, e As EventArgs) Handles lvAllEmployees.DoubleClick
        ' A double-click enables editing in pnlMain and turns off searching while a record is
        ' open.
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtname.Focus()
        btnExit.Text = "&Cancel"
        btnLoadAll.Enabled = False
        txtSearcher.Enabled = False
    End Sub

    ''' <summary>
    ''' The combos are reloaded first so the Text assignments below can match loaded items. The
    ''' short Delay yields to the UI loop before the copy. Every selected object is copied in turn,
    ''' so with several selected the last one's values remain. On success the result is always "OK".
    ''' </summary>
    Private Async Function GetLVEmployeeObjects() As Task(Of String)
        loadcombos()
        Await Threading.Tasks.Task.Delay(10)
        For Each x As employee In lvAllEmployees.SelectedObjects
            With x
                ' A related object left as Nothing (Location, Dept, Paygrade, PayrollSalary,
                ' StaffType and so on) throws here; the Click handler's Catch reports it and the
                ' fields stay partly filled.
                empID = .employeeid
                txtname.Text = .Name
                ' Keeps the name as it was loaded, separately from the editable text box.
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
                ' Any gender other than exactly "FEMALE", including an empty one, selects Male.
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
                ' This is set before the combo's Text. If the status handler fires on that
                ' assignment, it then reverts to the loaded status rather than to the previous
                ' employee's.
                _committedStaffStatus = .Status
                cboStaffStatus.Text = .Status
                cboStaffType.Text = .StaffType.employeeStaffType
                ' paygradeID is taken from the object here, not only from the pay grade combo
                ' handler.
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
            End With
            ' Staff status is shown and editable only for the "Hr" group or when Hr or GM is True;
            ' otherwise it is hidden and disabled.
            If UserGroup = "Hr" Or Hr = True Or GM = True Then
                cboStaffStatus.Enabled = True
                cboStaffStatus.Visible = True
            Else
                cboStaffStatus.Enabled = False
                cboStaffStatus.Visible = False
            End If
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Next
        Return "OK"
    End Function

    ''' <summary>
    ''' Exceptions from the awaited copy, such as a missing related object, are caught here and
    ''' shown, unlike the silent Catch blocks elsewhere.
    ''' </summary>
    Private Async Sub lvAllEmployees_Click(sender As Object, e As EventArgs) Handles lvAllEmployees.Click
        Try
            Await GetLVEmployeeObjects()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Employee")
        End Try
    End Sub


    Private Sub btnAddPAyGrade_Click(sender As Object, e As EventArgs) Handles btnAddPAyGrade.Click
        Dim X As New AddPayGrade
        X.ShowDialog()
        ' The pay grade combo is reloaded after the modal dialog closes, so new grades appear.
        cb.loadPayGrade(cboPayGrade)
    End Sub

    Private Sub cboPayGrade_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayGrade.SelectedIndexChanged
        Try
            ' A failed cast, for example with no selection, is swallowed and leaves paygradeID at
            ' its previous value.
            paygradeID = DirectCast(cboPayGrade.SelectedItem, paygrade).paygradeid
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboClassification_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClassification.SelectionChangeCommitted
        Try
            ' Committing a classification and changing its index below both run the same cast. A
            ' failed cast leaves PositionClassificationID unchanged.
            PositionClassificationID = DirectCast(cboClassification.SelectedItem, positionclassification).positionclassificationid
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnPostionClassification_Click(sender As Object, e As EventArgs) Handles btnPostionClassification.Click
        AddPositionClassification.ShowDialog()
        cb.loadPositionClassification(cboClassification)
    End Sub

    Private Sub btnTerminationReason_Click(sender As Object, e As EventArgs) Handles btnTerminationReason.Click
        AddTerminationReason.ShowDialog()
        cb.loadTerminationReason(cboTerminationReason)
    End Sub

    Private Sub cboTerminationReason_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboTerminationReason.SelectionChangeCommitted

    End Sub

    Private Sub cboClassification_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClassification.SelectedIndexChanged
        Try
            PositionClassificationID = DirectCast(cboClassification.SelectedItem, positionclassification).positionclassificationid
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboTerminationReason_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTerminationReason.SelectedIndexChanged
        Try
            ' A failed cast is swallowed and leaves TerminationreasonID at its previous value.
            TerminationreasonID = DirectCast(cboTerminationReason.SelectedItem, terminationreason).terminationreasonid
        Catch ex As Exception
        End Try
    End Sub

End Class
