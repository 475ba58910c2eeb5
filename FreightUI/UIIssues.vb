''' <summary>
''' A form for recording a new issue or editing an existing one. The Add button's caption decides
''' what a click does: "&amp;Add" unlocks the panel and reloads the lists, "&amp;Save" creates an
''' issue, and "&amp;Update" edits the issue passed to the edit constructor. The combo selection
''' handlers store the chosen ids in fields, and the save and update routines build the issue from
''' those fields. After each save attempt the worker timer starts, and its first tick clears the
''' result labels and stops the timer.
''' </summary>
Public Class UIIssues

    ''' <summary>
    ''' Created when the form is constructed from the current user and employee ids. Only updateInfo
    ''' uses it.
    ''' </summary>
    Dim auser As New LansaVex.User(myuserid, "", "", "", "", New LansaVex.employee(myEmployeeID))
    ''' <summary>
    ''' Ids are set by the SelectedIndexChanged handlers. They stay zero until a selection sets
    ''' them, or after Add resets them.
    ''' </summary>
    Dim priorityID As Integer
    Dim norrarixID As Integer
    Dim issueTypeID As Integer
    ''' <summary>
    ''' Zero means a new issue. Load copies the stored values into the controls only when this is
    ''' above zero.
    ''' </summary>
    Dim issueID As Integer = 0
    Dim prj, pty, istype As String
    Dim dt As Date
    Dim deta As String
    Dim persnal As Boolean = False

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Stores the values so that Load can apply them after the combos are filled. Setting the
    ''' caption to "&amp;Update" makes btnAdd_Click call updateInfo.
    ''' </summary>
    Public Sub New(ByVal pr As String, ByVal prior As String, ByVal type As String, ByVal idate As Date, ByVal det As String, ByVal issID As Integer, ByVal pers As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        prj = pr
        pty = prior
        istype = type
        dt = idate
        deta = det
        issueID = issID
        persnal = pers
        btnAdd.Text = "&Update"
        pnlmain.Enabled = True

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Each case must match the caption exactly, ampersand included. A caption set to any other
        ' text makes the click do nothing.
        Select Case btnAdd.Text
            Case "&Add"
                pnlmain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                ' Clears the previous selection so a new issue doesn't reuse old ids.
                norrarixID = 0
                issueTypeID = 0
                priorityID = 0

                loadissueTypes()
                loadPriorities()
                loadProjects()
            Case "&Save"
                saveInfo()
            Case "&Update"
                updateInfo()

        End Select

    End Sub

    Private Sub updateInfo()
        ' This only marks the details box. The check below is what stops the update.
        myerrors()

        If cboProject.Text = "" Or txtDetails.Text = "" Then
            lblsaveresults.Text = "Project and details required"
            Exit Sub
        End If

        Dim issue As New LansaVex.Issue
        issue.Issueid = issueID
        issue.Details = txtDetails.Text.ToUpper
        issue.Issuedate = dtdate.Value.Date
        issue.IssueType = New LansaVex.issuetype(issueTypeID)
        issue.Priority = New LansaVex.priority(priorityID)
        ' The ids come from the cached fields, not from the combo text.
        issue.norrarix = New LansaVex.norrarix(norrarixID)

        If chkbxPersonal.Checked Then
            issue.personal = True
        Else
            issue.personal = False
        End If
        issue.User = auser

        ' On success the form goes back to its Add state, so the next click starts a new entry.
        If issue.EditIssue Then

            lblsaveresults.Text = "Update Successful"
            cleaner()
            pnlmain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        Else
            lblsaveresults.Text = "Update Unsuccessful"
        End If

        ' The tick clears the message shown above.
        worker.Start()

    End Sub

    Public Sub cleaner()
        txtDetails.Text = ""
        chkbxPersonal.Checked = False
    End Sub

    Public Sub saveInfo()

        ' Empty details end the save with no message and leave the form unchanged.
        If txtDetails.Text = "" Then

            Exit Sub
        End If

        ' A cleared project box sets the id to 0, even if a project was chosen earlier.
        If cboProject.Text = "" Then
            norrarixID = 0
        End If

        ' Issue id 0 marks a new record. The personal flag is copied from the checkbox.
        Dim issue As New LansaVex.Issue(0, dtdate.Value.Date, txtDetails.Text.ToUpper, New LansaVex.User(myuserid), New LansaVex.issuetype(issueTypeID), New LansaVex.norrarix(norrarixID), New LansaVex.priority(priorityID), New LansaVex.employee(myEmployeeID), Nothing, Date.MinValue, False, If(chkbxPersonal.Checked = True, True, False))
        If issue.AddIssues Then

            lblsaveresults.Text = "Save Successful"
            cleaner()
            pnlmain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        Else
            lblsaveresults.Text = "Save Snsuccessful"
        End If

        Me.worker.Start()
    End Sub

    Public Sub myerrors()

        ' An empty message passed to SetError removes the error icon.
        If txtDetails.Text = "" Then
            ErrorProvider1.SetError(txtDetails, "Please enter details")
            txtDetails.Focus()
            Exit Sub
        Else
            ErrorProvider1.SetError(txtDetails, "")
        End If

    End Sub

    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        Me.lblsaveresults.Text = ""
        lblresults.Text = ""
        ' Stopping here makes the timer fire only once for each Start.
        Me.worker.Stop()
    End Sub

    Private Sub Issues_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The lists load first, so the Text values set below can match loaded items.
        loadissueTypes()
        loadPriorities()
        loadProjects()

        txtuser.Text = myUserFullName.ToUpper

        'modify
        If issueID > 0 Then
            cboProject.Text = prj
            cboPriority.Text = pty
            cboIssueType.Text = istype
            txtDetails.Text = deta
            dtdate.Value = dt
            If persnal = True Then
                chkbxPersonal.Checked = True
            Else
                chkbxPersonal.Checked = False
            End If
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text

            Case "E&xit"
                Me.Close()
                Me.DialogResult = DialogResult.OK
            ' "&Cancel" or any other caption resets the form to Add without saving.
            Case Else
                cleaner()
                pnlmain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnAdd.Enabled = True
        End Select

    End Sub

    Private Sub loadProjects()

        Try

            ' A loading failure is shown in lblresults and not raised. Priorities and issue types
            ' have no such guard.
            Call (New loadsticombos).loadEmployeeProjects(cboProject, myEmployeeID)

        Catch ex As Exception
            lblresults.Text = "Projects could not be loaded: " & ex.Message
        End Try
    End Sub

    Private Sub loadPriorities()
        Call (New loadsticombos).loadpriorities(cboPriority)

    End Sub

    Private Sub loadissueTypes()
        Call (New loadsticombos).loadIssueTypes(cboIssueType)
    End Sub

    Private Sub cboIssueType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIssueType.Click
        ' Reloading on click picks up types added through the btnIssueType dialog.
        loadissueTypes()
    End Sub

    Private Sub cboPriority_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPriority.Click
        loadPriorities()
    End Sub

    Private Sub cboIssueType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIssueType.SelectedIndexChanged
        Try
            ' A failed cast is ignored and leaves the previous id in place.
            issueTypeID = CType(cboIssueType.SelectedItem, LansaVex.issuetype).issuetypeid
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboProject_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProject.SelectedIndexChanged
        Try
            norrarixID = CType(cboProject.SelectedItem, LansaVex.norrarix).norrarixid
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboPriority_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPriority.SelectedIndexChanged
        Try
            priorityID = CType(cboPriority.SelectedItem, LansaVex.priority).priorityid
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnIssueType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIssueType.Click
        UIIssueType.ShowDialog()
    End Sub

    Private Sub btnPriority_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPriority.Click
        UIPriority.ShowDialog()
    End Sub

    Private Sub chkbxPersonal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxPersonal.CheckedChanged

    End Sub
End Class
