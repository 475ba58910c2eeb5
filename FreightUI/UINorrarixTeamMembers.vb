' Manages the team members attached to one norrarix record: the record is found either from the id
' passed to the constructor or from the number typed in txtNorrarixNo, its members are listed in
' lvResults, and the user can add, edit or delete a member. The caption of btnAdd acts as a small
' state machine (Add leads to Save, Edit leads to Update), and the caption of btnExit decides
' between closing the form and cancelling back to browse mode. The fields projID, empID and clID
' are shared state: record lookups and list rows set projID, while the member combo and list rows
' set empID or clID, and the save, update and list methods read them. Each Worker.Start clears the
' three status labels once, on the timer's next tick.
Imports LansaVex
Public Class UINorrarixTeamMembers
    Dim TotalHseWt As Decimal = 0
    Dim ConsolidatedGW As Decimal
    Dim package As Boolean = False
    Dim HseID As Integer
    Dim pkgID As Integer
    Dim teamID As Integer
    ''' <summary>
    ''' Shipping agent id of the member being edited when rbOtherContacts is checked. It is set from
    ''' a cboEmployee selection or from a single list row, and is zeroed when switching into
    ''' other-contacts mode.
    ''' </summary>
    Dim clID As Integer = 0
    ''' <summary>
    ''' Employee id of the member being edited when rbCompany is checked. It is set from a
    ''' cboEmployee selection or from a single list row, and is zeroed when switching into company
    ''' mode.
    ''' </summary>
    Dim empID As Integer = 0
    Dim cb As New loadsticombos
    ''' <summary>
    ''' Id of the norrarix whose team is shown. It keys fill_Listview's query and is the norrarix
    ''' placed on every added or edited member, and it is also overwritten from subitem 3 of a
    ''' clicked or single row.
    ''' </summary>
    Dim projID As Integer = 0

    ''' <summary>
    ''' Employee placed on every saved or updated member. It is rebuilt from empID only when
    ''' rbCompany is checked; otherwise it keeps the value from the last company-mode save, or id 0
    ''' from here.
    ''' </summary>
    Dim _cons As New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
    ''' <summary>
    ''' Shipping agent placed on every saved or updated member. It is rebuilt from clID only when
    ''' rbCompany is not checked; otherwise it keeps its earlier value.
    ''' </summary>
    Dim _cl As New shippingagent(0, "", "", "", "", "", "", "", "")
    Dim _notCl As New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
    Dim _notAg As New vendor(0, "", "", "", "", "", "", "", "")
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Opens straight onto a known record, with both HseID and projID starting at the given id.
    ''' </summary>
    Public Sub New(ByVal projId As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        HseID = projId

        Me.projID = projId
        ' Both methods read projID, so it must be set before they run. norrarixDetails falls
        ' back to searchnorrarixByID(projID) because txtNorrarixNo is still empty here.
        fill_Listview()
        norrarixDetails()

        ' The Load handler calls enableAddBtn when the form is first shown, which recomputes this
        ' from lblJobNumber.
        btnAdd.Enabled = True


    End Sub
    ''' <summary>
    ''' Adds a new member (id 0) built from the form and the current projID through addteammember.
    ''' On success it returns the form to browse mode and reloads the list.
    ''' </summary>
    Private Sub saveInfo()
        ' Only the member is checked here. If cboRole.SelectedItem is not a Roles, the cast below
        ' throws and the Catch ends the save with a message.
        If cboEmployee.Text = "" Then
            ' No timer start on this path, so the message stays until something else starts
            ' Worker.
            lblMessage.Text = "Employee Value Required"
            Return
        End If

        Try


            Dim lnTeamMember As New teammember(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 0)
            ' Only projID matters for linking the member; the remaining arguments are fixed
            ' defaults.
            Dim lnnorrarix As New norrarix(projID, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", Nothing, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            ' Only one of _cons and _cl is refreshed; the other is still sent with whatever it
            ' held before.
            If rbCompany.Checked Then
                _cons = New employee(empID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            Else
                _cl = New shippingagent(clID, "", "", "", "", "", "", "", "")

            End If
            Dim lnRole As New Roles(CType(cboRole.SelectedItem, Roles).Roleid, "", "")
            Dim lnUser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

            lnTeamMember.role = lnRole
            lnTeamMember.employee = _cons
            lnTeamMember.shippingagent = _cl
            lnTeamMember.norrarix = lnnorrarix
            lnTeamMember.user = lnUser
            lnTeamMember.ContactPerson = cboContactPerson.Text


            Dim lnInfo As New teammember(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 0)


            If lnTeamMember.addteammember = False Then
                lblMessage.Text = "Save Unsuccessful"
                ' Starting the timer makes the failure message disappear on the next tick.
                Worker.Start()
            Else
                ' The count is taken before the refresh, so it excludes the new row. For example,
                ' 2 existing rows show "2 Records Found", which the fill_Listview call below then
                ' replaces with "3 Records Found".
                Dim i As Integer = lvResults.Items.Count

                If i = 1 Then
                    lblResults.Text = 1 & " Record Found"
                Else
                    lblResults.Text = i & " Records Found"

                End If


                Worker.Start()
                lblSaveResults.Text = "Save Successful"
                Worker.Start()
                pnlMain.Enabled = False
                lvResults.Enabled = True
                btnDelete.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                ' If the team now has exactly one member, fill_Listview loads that row into the
                ' form and switches btnAdd back to "&Edit", overriding the "&Add" set above.
                fill_Listview()


            End If
        Catch ex As Exception
            lblMessage.Text = "Save Unsuccessful: " & ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors saveInfo but targets the existing member whose id is in lblId and calls
    ''' editteammember. Its guard checks only cboRole.
    ''' </summary>
    Private Sub updateInfo()
        Try



            If cboRole.Text = "" Then
                ' With no role, only the error markers are set and nothing is saved or reported in
                ' the status labels.
                myerrors()
            Else

                Dim lnTeamMember As New teammember(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 0)
                Dim lnnorrarix As New norrarix(projID, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", Nothing, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                If rbCompany.Checked Then
                    _cons = New employee(empID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)

                Else
                    _cl = New shippingagent(clID, "", "", "", "", "", "", "", "")

                End If

                Dim lnRole As New Roles(CType(cboRole.SelectedItem, Roles).Roleid, "", "")
                Dim lnUser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

                ' lblId was filled from subitem 2 of the selected or single row.
                lnTeamMember.TeamMemberid = lblId.Text
                lnTeamMember.role = lnRole
                lnTeamMember.employee = _cons
                lnTeamMember.norrarix = lnnorrarix
                lnTeamMember.shippingagent = _cl
                lnTeamMember.user = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                lnTeamMember.ContactPerson = cboContactPerson.Text


                If lnTeamMember.editteammember = True Then
                    lblSaveResults.Text = "Update Successful"
                Else
                    lblSaveResults.Text = "Update Unsuccessful"
                    ' Leaving here keeps the form in update mode with the list disabled, so the
                    ' user can correct the input and press Update again.
                    Return
                End If

                lvResults.Enabled = True

                fill_Listview()
                Worker.Start()
                ' Resets the role text and repopulates the combos before the panel is locked.
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
            End If
        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful: " & ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds lvResults from selectTeamBynorrarixid(projID) and updates the count labels. When
    ''' exactly one row comes back, it loads that row into the editing controls the way
    ''' lvResults_Click does, but it leaves btnDelete as it is.
    ''' </summary>
    Private Sub fill_Listview()

        Try
            Dim icount As Integer = 0
            Dim lnInfo As New teammember(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 0)
            lvResults.Items.Clear()
            Dim lnnorrarix As New norrarix(projID, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", Nothing, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            lnInfo.norrarix = lnnorrarix
            Dim alInfo As ArrayList = lnInfo.selectTeamBynorrarixid(projID)
            Dim lnMember As teammember

            ' Subitem layout relied on by the row readers below: 1 role name, 2 team member id, 3
            ' norrarix id, 4 employee id, 5 company, 6 last name, 7 name. Only the first two are
            ' visible columns.
            For Each lnMember In alInfo
                Dim lvItemNew As New System.Windows.Forms.ListViewItem(lnMember.employee.CompleteName)

                With lvItemNew.SubItems
                    .Add(lnMember.role.Rolename)
                    .Add(lnMember.TeamMemberid)
                    .Add(lnMember.norrarix.norrarixid)
                    .Add(lnMember.employee.employeeid)
                    .Add(lnMember.company)

                    .Add(lnMember.employee.LastName)
                    .Add(lnMember.employee.Name)
                End With

                ' The full teammember object stays on the row as its Tag.
                lvItemNew.Tag = lnMember
                lvResults.Items.Add(lvItemNew)
                icount += 1
                lnnorrarix = lnMember.norrarix
            Next

            If icount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = icount & " Records Found"

            End If
            ' The status strip shows the same count, and this one is not cleared by the timer.
            tsNoOfHouses.Text = icount

            ' lblResults is wiped on the timer's next tick, so the count text there is shown only
            ' briefly.
            Worker.Start()

            If lvResults.Items.Count = 1 Then


                Dim lvLogisticAuto As ListViewItem = lvResults.Items.Item(0)

                ' Subitem 5 holds the company value, and the text is compared numerically with 0.
                ' A value of 0 marks a member who is not a company employee, so it is shown in
                ' other-contacts mode; text that is not numeric throws and ends the method in the
                ' Catch.
                If (lvLogisticAuto.SubItems(5).Text) = 0 Then
                    rbOtherContacts.Checked = True
                    ' For other-contact rows, the name in subitem 7 is shown in place of the
                    ' complete name.
                    cboEmployee.Text = lvLogisticAuto.SubItems(7).Text
                Else
                    rbCompany.Checked = True
                    cboEmployee.Text = lvLogisticAuto.Text
                End If
                If (lvLogisticAuto.SubItems(5).Text) = 0 Then
                    pnlClient.Visible = True
                    cboContactPerson.Text = lvLogisticAuto.SubItems(6).Text
                    empID = 0
                    ' Subitem 4 is the employee id column, and for other-contact rows it is taken
                    ' as the agent id.
                    clID = lvLogisticAuto.SubItems(4).Text

                Else
                    pnlClient.Visible = False
                    clID = 0
                    empID = lvLogisticAuto.SubItems(4).Text

                End If

                cboRole.Text = lvLogisticAuto.SubItems(1).Text
                lblId.Text = lvLogisticAuto.SubItems(2).Text
                ' projID is replaced with the row's own norrarix id, which normally equals the id
                ' just queried.
                projID = lvLogisticAuto.SubItems(3).Text
                lvLogisticAuto = Nothing

                btnAdd.Text = "&Edit"
                btnExit.Text = "&Cancel"
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Deletes the member whose id is in lblId, then refreshes the list and returns to browse mode
    ''' whether or not the delete succeeded.
    ''' </summary>
    Private Sub deleteInfo()

        Dim lnteammember As New teammember(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 0)
        lnteammember.TeamMemberid = lblId.Text

        ' A return of 0 is treated as nothing deleted; any other value counts as success.
        If lnteammember.deleteteammember = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True

        fill_Listview()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub
    ''' <summary>
    ''' Resets the editing controls. cboEmployee is emptied first so that loademployees repopulates
    ''' it from the current radio mode.
    ''' </summary>
    Private Sub cleaner()
        cboRole.Text = ""
        cboEmployee.Items.Clear()
        loademployees()
        loadroles()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' The caption is the mode. Add and Edit only unlock the panel and lock the list, while
        ' Save and Update do the work.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True

                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                ' myerrors only marks the empty controls; updateInfo and saveInfo run regardless
                ' and make their own checks.
                myerrors()
                updateInfo()
            Case "&Save"
                myerrors()
                package = False
                saveInfo()
        End Select
    End Sub

    ''' <summary>
    ''' One-shot timer handler: it clears the status labels and stops itself, so each Start produces
    ''' a single clear.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Worker.Tick
        lblResults.Text = ""
        lblMessage.Text = ""
        lblSaveResults.Text = ""
        Worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' "E&xit" closes the form; any other caption, such as "&Cancel", leaves edit mode instead.
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()

            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True

                btnDelete.Enabled = False
                ' Puts the design placeholder text back into lblId, so no member id is carried
                ' into the next action.
                lblId.Text = "lblId"


        End Select
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lvResults.Items.Clear()
    End Sub

    ''' <summary>
    ''' Loads the selected row into the form, using the same subitem layout as fill_Listview, and
    ''' enables Delete. It zeroes the id of the other member kind but takes no id from subitem 4, so
    ''' the kept empID or clID is the one chosen last.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try


            ' When the click selects nothing, SelectedItems(0) throws and the empty Catch ignores
            ' the click.
            Dim lvLogisticAuto As ListViewItem = lvResults.SelectedItems.Item(0)
            If (lvLogisticAuto.SubItems(5).Text) = 0 Then
                rbOtherContacts.Checked = True
                cboEmployee.Text = lvLogisticAuto.SubItems(7).Text
            Else
                rbCompany.Checked = True
                cboEmployee.Text = lvLogisticAuto.Text
            End If
            If (lvLogisticAuto.SubItems(5).Text) = 0 Then
                pnlClient.Visible = True
                cboContactPerson.Text = lvLogisticAuto.SubItems(6).Text
                empID = 0

            Else
                pnlClient.Visible = False
                clID = 0
            End If
            ' teamID and lblId both receive the member id from subitem 2.
            teamID = lvLogisticAuto.SubItems(2).Text

            cboRole.Text = lvLogisticAuto.SubItems(1).Text
            lblId.Text = lvLogisticAuto.SubItems(2).Text
            projID = lvLogisticAuto.SubItems(3).Text
            lvLogisticAuto = Nothing


            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The delete runs only on Yes, and the timer then clears the result message.
        If MsgBox("Are you sure you want to delete the selected record", vbQuestion + vbYesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then

            deleteInfo()

            Worker.Start()
        End If
    End Sub

    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try


            pnlMain.Enabled = True

            btnAdd.Text = "&Update"
            cboRole.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Blanks every control placed directly on pnlMain whose type is exactly TextBox. The exact
    ''' type check skips derived text box types and controls inside nested containers.
    ''' </summary>
    Private Sub clear()
        Dim lnctrl As Control
        Dim tBox As New TextBox
        Dim cbo As New ComboBox
        For Each lnctrl In pnlMain.Controls
            If lnctrl.GetType Is tBox.GetType Then
                lnctrl.Text = ""
            End If
        Next
    End Sub
    Private Sub loadhouseshippers()
    End Sub
    Private Sub authorize()

    End Sub

    ''' <summary>
    ''' Opens the dialog for the current mode, agents for other contacts and employees for company
    ''' mode (only for the Boss and Accounting groups). It then reloads the combos so a newly added
    ''' entry can be picked.
    ''' </summary>
    Private Sub btnAddConsignee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddConsignee.Click
        If rbOtherContacts.Checked Then
            AddAgent.ShowDialog()
        Else
            If UserGroup = "Boss" Or UserGroup = "Accounting" Then
                UIEmployee.ShowDialog()
            End If


        End If
        loademployees()
    End Sub

    ''' <summary>
    ''' KeyUp fires after the arrow key has moved the selection, so rerunning the click handler
    ''' loads the newly selected row.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Sets or clears the error marker on each of the two required combos. It does not return a
    ''' result, so callers cannot stop on it.
    ''' </summary>
    Private Sub myerrors()
        If cboRole.Text = "" Then
            ErrorProvider1.SetError(cboRole, "Please select role")
        Else
            ErrorProvider1.SetError(cboRole, "")
        End If
        If cboEmployee.Text = "" Then
            ErrorProvider1.SetError(cboEmployee, "Please select employee")
        Else
            ErrorProvider1.SetError(cboEmployee, "")

        End If
    End Sub
    Private Sub cboRole_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRole.LostFocus
        If cboRole.Text = "" Then
            ErrorProvider1.SetError(cboRole, "Please select role")
        Else
            ErrorProvider1.SetError(cboRole, "")
        End If

    End Sub


    Private Sub cboConsignee_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEmployee.Click
        Try


        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Relies on JobType and Direction, which btnBLOK_Click copies from the found record.
    ''' </summary>
    Private Sub loadJobTypeEmployees()

        cb.loademployeesByJobType(cboEmployee, Direction, JobType)
    End Sub
    ''' <summary>
    ''' Refreshes cboEmployee for the current radio mode, then refreshes the role list.
    ''' </summary>
    Private Sub loademployees()

        loadEmployeeList()

        cb.loadroles(cboRole)

    End Sub
    ''' <summary>
    ''' Company mode loads only the user's department when DeptHead is set, and the whole staff
    ''' otherwise; other-contacts mode loads agents.
    ''' </summary>
    Private Sub loadEmployeeList()

        If rbCompany.Checked Then
            If DeptHead Then
                cb.loademployeesByDeptID(cboEmployee, myDeptId)
            Else
                cb.loademployees(cboEmployee)
            End If

        Else
            cb.loadagents(cboEmployee)
        End If

    End Sub
    Private Sub loadroles()

        cb.loadroles(cboRole)
    End Sub

    Private Sub btnResetShippers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        loadhouseshippers()
    End Sub

    ''' <summary>
    ''' Looks the record up by the typed number. On a hit it copies its id, job type and direction,
    ''' then lets norrarixDetails fill the form.
    ''' </summary>
    Private Sub btnBLOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBLOK.Click
        Try

            Dim lnInfo As New norrarix(0, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", Nothing, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            lnInfo.billoflading = txtNorrarixNo.Text
            ' The lookup runs again inside norrarixDetails when the text has more than 2
            ' characters. With 1 or 2 characters that method searches by projID instead.
            lnInfo = lnInfo.selectHouseByHseLading(txtNorrarixNo.Text)
            ' An id of 0 is treated the same as no result.
            If lnInfo Is Nothing OrElse lnInfo.norrarixid = 0 Then
                lblNotFound.Text = "Not found"
            ElseIf txtNorrarixNo.Text.Length > 0 Then
                HseID = lnInfo.norrarixid
                JobType = lnInfo.oceanmaster.JobType
                Direction = lnInfo.oceanmaster.direction
                norrarixDetails()

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Picks the lookup by text length, then copies the found record's id and header fields onto
    ''' the form. It reloads the combos and the team list, hides the number entry panel, and
    ''' re-evaluates btnAdd.
    ''' </summary>
    Private Sub norrarixDetails()
        Try
            Dim lnInfo As New norrarix(0, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", Nothing, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            If txtNorrarixNo.Text.Length > 2 Then
                lnInfo = lnInfo.selectHouseByHseLading(txtNorrarixNo.Text)
            Else
                lnInfo = lnInfo.searchnorrarixByID(projID)
            End If

            If lnInfo IsNot Nothing Then

                HseID = lnInfo.norrarixid
                ' projID must hold the found id before fill_Listview runs, since that method
                ' queries by projID.
                projID = lnInfo.norrarixid

                lblJobNumber.Text = lnInfo.billoflading
                lblClient.Text = lnInfo.consignee.name
                lblProjectTitle.Text = lnInfo.JobDescription

                cb.loademployees(cboEmployee)
                loademployees()
                fill_Listview()
                pnlNewBL.Visible = False
                enableAddBtn()
            Else
                ' Nothing is cleared on a miss, so the header and list from the previous record
                ' stay visible.
                lblNotFound.Text = "Not found"
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the number entry panel and puts the form back into browse mode.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        pnlNewBL.Visible = True

        pnlMain.Enabled = False

        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"

        btnDelete.Enabled = False
    End Sub

    Private Sub txtBL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNorrarixNo.TextChanged
        ' Any edit to the number clears an earlier "Not found".
        lblNotFound.Text = "."
    End Sub

    ''' <summary>
    ''' Enters update mode straight from the list. Unlike the Edit path it leaves lvResults enabled,
    ''' and it disables Delete.
    ''' </summary>
    Private Sub lvResults_DoubleClick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        pnlMain.Enabled = True

        btnAdd.Text = "&Update"
        btnExit.Text = "&Cancel"

        btnDelete.Enabled = False
    End Sub

    Private Sub UInorrarixTeamMembers_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' A number left in NewBillofLading is copied into the box once and then emptied, so it is
        ' consumed on one activation. It only fills the text; the lookup still needs btnBLOK.
        If NewBillofLading <> "" Then
            txtNorrarixNo.Text = NewBillofLading
            NewBillofLading = "" 'reset

        End If
    End Sub

    ''' <summary>
    ''' The management panel is shown only for the listed user groups.
    ''' </summary>
    Private Sub AddHouseOcean_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        enableAddBtn()

        If UserGroup = "Accounting" Or UserGroup = "Boss" Or UserGroup = "Accounts" Or UserGroup = "Admin" Or UserGroup = "Operations Manager" Then
            pnlControls.Visible = True

        Else
            pnlControls.Visible = False

        End If

    End Sub
    Private Sub enableAddBtn()
        ' A job number of "." is taken to mean that no record has been loaded.
        If lblJobNumber.Text = "." Then
            btnAdd.Enabled = False
        Else
            btnAdd.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Discards the typed number and hides the entry panel without a lookup.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        txtNorrarixNo.Text = ""
        pnlNewBL.Visible = False
    End Sub

    Private Sub AddPackagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPackagesToolStripMenuItem.Click

    End Sub

    Private Sub btnAddNotifyParty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNotifyParty.Click
        ' The role list is reloaded after the dialog so that newly added roles appear.
        UIRoles.ShowDialog()
        loadroles()
    End Sub

    Private Sub cboRole_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRole.SelectedIndexChanged
        Try

            ' When the typed text matches no item, SelectedItem is Nothing and the property access
            ' throws; the Catch then leaves the previous description in place.
            lblroledescription.Text = DirectCast(cboRole.SelectedItem, Roles).Rolesdescription
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs whenever rbOtherContacts changes either way, and reads rbCompany to decide the mode. It
    ''' zeroes the id kept for the mode being entered and reloads cboEmployee with employees or
    ''' agents.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOtherContacts.CheckedChanged
        If rbCompany.Checked Then
            pnlClient.Visible = False
            empID = 0
        Else
            pnlClient.Visible = True
            clID = 0
        End If
        loadEmployeeList()
    End Sub
    Private Sub loadClients()
        cb.loadclients(cboEmployee)
    End Sub

    Private Sub cboEmployee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEmployee.SelectedIndexChanged
        ' The item type matches the mode: employee objects in company mode and shippingagent
        ' objects otherwise, as loaded by loadEmployeeList.
        If rbCompany.Checked Then
            empID = DirectCast(cboEmployee.SelectedItem, employee).employeeid

        Else
            clID = DirectCast(cboEmployee.SelectedItem, shippingagent).shippingagentid
            ' Picking an agent also fills cboContactPerson with that agent's contacts.
            cb.loadcontactPersons(cboContactPerson, clID)
        End If
    End Sub

    Private Sub krbtnSelectProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnSelectProject.Click
        UICurrentShipment.ShowDialog()
    End Sub

    Private Sub rbCompany_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCompany.CheckedChanged

    End Sub
End Class
