' Maintains per-employee leave days carried forward: it lists records, and adds, edits and deletes
' them through LeaveDaysCarriedForward. The Add button's caption is the form's mode. Its click
' handler reads the caption to choose whether to enter add or edit mode, save, or update, and the
' Exit button's caption decides between closing and cancelling. Clicking a list row copies that
' record into the inputs and into the employeeID and CarriedId fields, which save, update and
' delete then read. The list is reloaded after every Add-button click.
Imports LansaVex

Public Class UILeaveCarriedForward
    ''' <summary>
    ''' Zero means no employee has been chosen, and saveInfo refuses to save while it is zero. It is
    ''' set by a committed combo selection or by a row click.
    ''' </summary>
    Dim employeeID As Integer = 0
    ''' <summary>
    ''' Id of the record last picked in the list, sent by update and delete. It stays 0 until a row
    ''' is clicked and is not reset afterwards.
    ''' </summary>
    Dim CarriedId As Integer = 0

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Example: clicking a row sets the caption to "&Edit". One click here enables the panel
        ' and shows "&Update", and a second click calls updateInfo.
        Select Case btnAdd.Text
            Case "&Add"
                Me.pnlMain.Enabled = True
                Me.btnAdd.Text = "&Save"
                Me.txtNoOfDays.Focus()
                Me.btnExit.Text = "&Cancel"
                Me.lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"

                Me.txtNoOfDays.Focus()
                btnExit.Text = "&Cancel"

                lvResults.Enabled = False

            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()

        End Select
        ' Runs after every branch, including just entering Add or Edit mode, and whether or not
        ' the save or update succeeded.
        SelectData()

    End Sub
    ''' <summary>
    ''' Only sets or clears the error icon. Exit Sub leaves this method alone, so callers must test
    ''' the text again themselves.
    ''' </summary>
    Private Sub myerrors()

        If txtNoOfDays.Text = "" Then
            ErrorProvider1.SetError(txtNoOfDays, "Please enter days")
            Exit Sub
        Else
            ErrorProvider1.SetError(txtNoOfDays, "")

        End If

    End Sub
    Private Sub cleaner()
        ' Assigning 0 to Text stores "0", so the empty-text checks in save and update do not fire
        ' on a cleared form.
        txtNoOfDays.Text = 0


    End Sub
    Private Sub saveInfo()
        Try
            myerrors()
            If txtNoOfDays.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Exit Sub
            End If

            ' updateInfo has no such check. It relies on a row click having set employeeID.
            If employeeID = 0 Then
                lblSaveResults.Text = "Please select an employee"
                Exit Sub
            End If

            Dim objleavecarriedforward As New LeaveDaysCarriedForward
            ' Text is converted implicitly. Non-numeric input throws, and the Catch below reports
            ' it in a message box.
            objleavecarriedforward.Days = txtNoOfDays.Text
            objleavecarriedforward.Employee = New employee(employeeID)
            objleavecarriedforward.EndDate = dtpLeaveEndDate.Value.Date
            Dim results As Boolean
            results = objleavecarriedforward.addLeaveDaysCarriedForward()
            If results = True Then
                lblSaveResults.Text = "Save Successful"
                cleaner()
                pnlMain.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"

            Else
                lblSaveResults.Text = "Save Unsuccessful"

            End If

            ' Reached on both success and failure, but not after an early Exit Sub or an
            ' exception.
            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save Unsuccessful")

        End Try
    End Sub
    Private Sub updateInfo()
        Try
            myerrors()
            If txtNoOfDays.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Exit Sub
            End If

            Dim objleavecarriedforward As New LeaveDaysCarriedForward
            objleavecarriedforward.Days = txtNoOfDays.Text
            objleavecarriedforward.Employee = New employee(employeeID)
            objleavecarriedforward.EndDate = dtpLeaveEndDate.Value.Date

            ' Taken from the last row click. With no click it is 0.
            objleavecarriedforward.LeaveDaysCarriedForwardid = CarriedId
            Dim results As Boolean
            results = objleavecarriedforward.editLeaveDaysCarriedForward()
            If results = True Then
                lblSaveResults.Text = "update Successful"
                cleaner()
                pnlMain.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"

            Else
                lblSaveResults.Text = "update Unsuccessful"

            End If

            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Update Unsuccessful")

        End Try
    End Sub

    Private Sub cboEmployees_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboEmployees.SelectionChangeCommitted
        ' The combo's items must be employee objects for this cast, as placed there by
        ' loadEmployees.
        employeeID = DirectCast(cboEmployees.SelectedItem, employee).employeeid

    End Sub
    Private Sub SelectData()
        Dim objleavecarriedforward As New LeaveDaysCarriedForward
        Dim Arraycarriedforward As ArrayList
        Arraycarriedforward = objleavecarriedforward.selectLeaveDaysCarriedForward()
        lvResults.SetObjects(Arraycarriedforward)

    End Sub
    Private Sub UILeaveCarriedForward_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SelectData()
        loadEmployees()
    End Sub
    Private Sub loadEmployees()
        Dim helper As New loadsticombos
        helper.loademployees(cboEmployees)
        ' Reset after loading, so only a committed selection or a row click counts as choosing an
        ' employee.
        employeeID = 0
    End Sub

    Private Sub btnAdd_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub
    Private Sub deleteInfo()
        Try

            Dim objleavecarriedforward As New LeaveDaysCarriedForward

            objleavecarriedforward.LeaveDaysCarriedForwardid = CarriedId
            Dim results As Integer
            results = objleavecarriedforward.deleteLeaveDaysCarriedForward()
            ' Only a return of exactly 1 counts as success. Unlike save and update, the list is
            ' reloaded here only on success.
            If results = 1 Then
                lblSaveResults.Text = "Delete Successful"
                SelectData()
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
                lvResults.Enabled = True
            Else
                lblSaveResults.Text = "Delete Unsuccessful"

            End If

            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Delete Unsuccessful")

        End Try
    End Sub
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Select Case on a Boolean: the "E&xit" caption closes the form. Any other caption
        ' (Cancel) leaves edit mode and reloads the list.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
                SelectData()
        End Select

    End Sub


    Private Async Function GetCarriedDaysObjects() As Task(Of String)
        Dim helperdept As New dept
        Await Threading.Tasks.Task.Delay(10)

        ' With several rows selected, each one overwrites the inputs, so the last one wins. With
        ' none selected, the inputs and caption stay as they were.
        For Each carriedForward As LeaveDaysCarriedForward In lvResults.SelectedObjects

            With carriedForward
                txtNoOfDays.Text = .Days
                dtpLeaveEndDate.Value = .EndDate
                employeeID = carriedForward.Employee.employeeid
                CarriedId = .LeaveDaysCarriedForwardid
                ' Sets the combo's text, not its SelectedItem, so employeeID is carried by the
                ' line above.
                cboEmployees.Text = carriedForward.Employee.CompleteName

            End With
            btnAdd.Text = "&Edit"
            btnDelete.Enabled = True
        Next
        Return "OK"
    End Function

    ''' <summary>
    ''' An Async Sub, so the handler returns at the await. The returned "OK" is discarded.
    ''' </summary>
    Private Async Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Await GetCarriedDaysObjects()

    End Sub
End Class
