' Provides a form for adding or editing a client email audit record, with the Add/Save/Update
' button's caption acting as the form's mode. The edit constructor stores the record's values, and
' Load copies them into the controls after the client, priority and issue type lists are filled.
' The combo selection handlers keep clientID, priorityID and issueTypeID current, and saveInfo or
' updateInfo reads these into a clientemailaudit object. After either call, the worker timer
' clears the result labels once.
Imports LansaVex
Public Class UIClientEmailAudit
    ''' <summary>
    ''' This user is built from myuserid and myEmployeeID and is attached only by updateInfo;
    ''' saveInfo builds its own user with no employee.
    ''' </summary>
    Dim auser As User = New User(myuserid, "", "", "", "", New employee(myEmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Private priorityID, clientID, issueTypeID As Integer
    ''' <summary>
    ''' Zero means add mode; Load fills the controls only when this is above zero.
    ''' </summary>
    Dim issueID As Integer = 0
    Private prj, pty, istype As String
    Private dt As DateTime
    Private deta As String
    Dim AdtRef As String


    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Edit-mode constructor: setting the caption to "&amp;Update" makes the first click of btnAdd
    ''' call updateInfo instead of entering add mode.
    ''' </summary>
    Public Sub New(ByVal pr As String, ByVal prior As String, ByVal type As String, ByVal idate As DateTime, ByVal det As String, ByVal issID As Integer, Optional ByVal pRef As String = "")
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        prj = pr
        pty = prior
        istype = type
        dt = idate
        deta = det
        issueID = issID
        btnAdd.Text = "&Update"
        pnlmain.Enabled = True
        AdtRef = pRef
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The caption strings are matched exactly, so changing any caption text here or elsewhere
        ' breaks the mode switch.
        Select Case btnAdd.Text
            Case "&Add"

                ' The IDs are zeroed here because setting SelectedIndex to -1 makes the selection
                ' handlers throw and leave the old IDs in place.
                pnlmain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                cboClient.SelectedIndex = -1
                cboIssueType.SelectedIndex = -1
                clientID = 0
                issueTypeID = 0
                priorityID = 0
                loadPriorities()
            Case "&Save"
                saveInfo()
            Case "&Update"
                updateInfo()
        End Select
    End Sub
    ''' <summary>
    ''' Sends the edited record under issueID, using whatever IDs the combo handlers last stored
    ''' rather than reading the combos again.
    ''' </summary>
    Private Sub updateInfo()
        myerrors()
        If txtDetails.Text = "" Then
            ' myerrors has already flagged the empty box, so nothing is sent.
            Exit Sub
        End If
        Dim aissue As New clientemailaudit(0, Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, False, "")
        aissue.MailAuditID = issueID
        aissue.Details = txtDetails.Text.ToUpper
        aissue.MailAuditDate = dtdate.Value.Date
        aissue.IssueType = New issuetype(issueTypeID, "")
        aissue.Priority = New priority(priorityID, "")
        aissue.Client = New client(clientID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0)
        aissue.Reference = txtReference.Text
        aissue.User = auser

        If aissue.Editclientemailaudit = True Then
            lblsaveresults.Text = "Update Successful"
            cleaner()
            pnlmain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        Else
            lblsaveresults.Text = "Update Unsuccessful"

        End If
        ' Starts the one-shot timer whose Tick clears the result message.
        worker.Start()
    End Sub
    ''' <summary>
    ''' Clears only the details box, so the combos, date and reference keep their values for the
    ''' next entry.
    ''' </summary>
    Public Sub cleaner()
        txtDetails.Text = ""
    End Sub
    Public Sub saveInfo()
        ' An empty details box makes the save do nothing, with no error shown.
        If txtDetails.Text <> "" Then
            If cboClient.Text = "" Then
                ' Without this, a client ID left over from an earlier selection would be saved
                ' after the client text was cleared.
                clientID = 0
            End If


            Dim amte As New clientemailaudit(0, dtdate.Value.Date, txtDetails.Text.ToUpper, New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), New issuetype(issueTypeID, ""), New client(clientID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0), New priority(priorityID, ""), Nothing, Nothing, Date.MinValue, False, txtReference.Text)
            If amte.Addclientemailaudits = True Then
                lblsaveresults.Text = "Save Successful"
                cleaner()
                pnlmain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"

            Else
                lblsaveresults.Text = "Save Snsuccessful"

            End If
            worker.Start()
        End If
    End Sub

    ''' <summary>
    ''' Sets or clears the error icon on the details box; callers still need their own empty check,
    ''' because this method returns nothing.
    ''' </summary>
    Public Sub myerrors()
        If txtDetails.Text = "" Then
            ErrorProvider1.SetError(txtDetails, "Please enter details")
            txtDetails.Focus()
            Exit Sub
        Else
            ErrorProvider1.SetError(txtDetails, "")
        End If


    End Sub
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblsaveresults.Text = ""
        lblresults.Text = ""
        worker.Stop()
    End Sub

    Private Sub Issues_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lists are filled first so that setting each combo's Text below can match an item
        ' that is already loaded.
        loadissueTypes()
        loadPriorities()
        loadProjects()
        txtuser.Text = myUserFullName.ToUpper

        If issueID > 0 Then
            cboClient.Text = prj
            cboPriority.Text = pty
            cboIssueType.Text = istype
            txtDetails.Text = deta
            dtdate.Value = dt
            txtReference.Text = AdtRef
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' "E&xit" closes the form; any other caption (the "&Cancel" set in add mode) returns the
        ' form to its idle add state instead.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Case False
                cleaner()
                pnlmain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnAdd.Enabled = True
        End Select
    End Sub
    Private Sub loadProjects()
        Try
            ' A failure loading clients is reported to the user and leaves the list empty. The other loaders
            ' let exceptions escape from Load.
            Dim action As loadsticombos = New loadsticombos
            action.loadclientNames(cboClient)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Also called when add mode starts, so priorities added since Load are offered.
    ''' </summary>
    Private Sub loadPriorities()
        Dim action As loadsticombos = New loadsticombos
        action.loadpriorities(cboPriority)
    End Sub
    Private Sub loadissueTypes()
        Dim action As loadsticombos = New loadsticombos
        action.loadIssueTypes(cboIssueType)
    End Sub


    ''' <summary>
    ''' The list is reloaded on every click, so issue types added through the UIIssueType dialog
    ''' appear without reopening the form.
    ''' </summary>
    Private Sub cboIssueType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIssueType.Click
        loadissueTypes()
    End Sub

    Private Sub cboPriority_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPriority.Click
        loadPriorities()
    End Sub

    Private Sub cboIssueType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIssueType.SelectedIndexChanged
        Try
            ' When nothing is selected, the cast gives Nothing and reading the ID throws; the
            ' exception is swallowed and the previous ID stays.
            issueTypeID = CType(cboIssueType.SelectedItem, issuetype).issuetypeid
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Together with cboClient_SelectedIndexChanged_1, this handles the same event, so both set the
    ''' same clientID on each change.
    ''' </summary>
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            clientID = CType(cboClient.SelectedItem, client).clientid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboPriority_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPriority.SelectedIndexChanged
        Try
            priorityID = CType(cboPriority.SelectedItem, priority).priorityid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnIssueType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIssueType.Click
        ' The dialog is modal; the new types show up on the next click of cboIssueType, which
        ' reloads the list.
        UIIssueType.ShowDialog()
    End Sub

    Private Sub btnPriority_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPriority.Click
        UIPriority.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fires only when the user picks an item, not when code changes the selection.
    ''' </summary>
    Private Sub cboClient_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.SelectionChangeCommitted
        Try
            clientID = CType(cboClient.SelectedItem, client).clientid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboClient_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            clientID = CType(cboClient.SelectedItem, client).clientid
        Catch ex As Exception

        End Try
    End Sub
End Class
