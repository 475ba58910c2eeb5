' Keeps the users table together with each user's rights flags. The rights array is the link
' between clbRights and User. Load fills the checked list from it, and fromFields and
' lvResults_Click walk it by index, writing and reading each flag with CallByName. btnAdd_Click
' reads the btnAdd caption to unlock the fields, save a new user or update the clicked one. Each
' save or update refills the list by user name, and reset returns to browse mode. The worker timer
' clears the status labels after each result.
Imports LansaVex
''' <summary>
''' Lists, adds, edits and deletes program users with their group, employee and rights. The rights
''' list shows every right the users table keeps; each is read and set through the User property of
''' the same name. Full name, user name, password (for a new user), group and employee are required.
''' </summary>
Public Class AddUser
    ''' <summary>
    ''' Position i here is row i of clbRights, and Load rebuilds that list from this array, so
    ''' entries are reordered or added only here. Each entry must name a property of User, or
    ''' CallByName throws a MissingMemberException at run time.
    ''' </summary>
    Private ReadOnly rights() As String = {"Consolidation", "Import", "Export", "Freight", "Transport", "Warehousing", "Authorizer", "Approver",
        "AccountingAuthorizer", "AccountingApprover", "Accounts", "Hr", "Operations", "Payroll", "PettyCash", "Admin", "DeptHead", "Marketing",
        "MD", "GM", "AsstDeptHead", "Stevedore", "ContainerDeposits", "RFB", "Document", "Documentation", "Declaration", "BLEntry",
        "ThirdPartyTransport", "HRAuthorizer", "POApprover", "PurchaseOrder", "FinanceMgtReport", "AuditTrail", "HRLimited", "DeleteBL",
        "CanAddUser", "AccountsReceivable", "AccountsPayable", "ChartOfAccounts", "Estimates"}
    Private Sub selectEmployee(ByVal id As Integer)
        ' Cleared first, so an id with no matching employee leaves nothing selected.
        cboEmployee.SelectedIndex = -1
        For Each em As employee In cboEmployee.Items
            If em.employeeid = id Then
                cboEmployee.SelectedItem = em
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Refuses empty required fields with a message, as the neighbouring Add forms do.
    ''' </summary>
    Private Function checkRequired() As Boolean
        ' Fields are checked in form order, and the first empty one stops the check and takes the
        ' focus. The password is not checked here because updates share this check.
        If txtname.Text.Trim = "" Then
            MsgBox("Please enter the user's full name", MsgBoxStyle.Exclamation, "Value Required")
            txtname.Focus()
            Return False
        End If
        If txtUserName.Text.Trim = "" Then
            MsgBox("Please enter the user name", MsgBoxStyle.Exclamation, "Value Required")
            txtUserName.Focus()
            Return False
        End If
        If cboUserGroup.Text.Trim = "" Then
            MsgBox("Please select the user group", MsgBoxStyle.Exclamation, "Value Required")
            cboUserGroup.Focus()
            Return False
        End If
        If cboEmployee.Text.Trim = "" Then
            MsgBox("Please select the employee", MsgBoxStyle.Exclamation, "Value Required")
            cboEmployee.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Builds the record from the fields; the id comes from lblId, which is 0 for a new record.
    ''' </summary>
    Private Function fromFields() As User
        ' The password goes in untrimmed, as typed, and the employee is the selected combo object.
        Dim c As New User(CInt(lblId.Text), txtname.Text.Trim, txtUserName.Text.Trim, txtPassword.Text, cboUserGroup.Text, cboEmployee.SelectedItem)
        ' Each right is set from the checkbox at the same index. For example, checking row 0 sets
        ' Consolidation and checking row 40 sets Estimates.
        For i As Integer = 0 To rights.Length - 1
            CallByName(c, rights(i), CallType.Let, clbRights.GetItemChecked(i))
        Next
        Return c
    End Function
    Private Sub saveInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As User = fromFields()
            ' The password is required only for a new user, so it is tested here rather than in
            ' checkRequired.
            If txtPassword.Text = "" Then
                MsgBox("Please enter the password", MsgBoxStyle.Exclamation, "Value Required")
                txtPassword.Focus()
                Exit Sub
            End If
            ' A failed save keeps the fields and Save mode for another try. Success hands the user
            ' name to NewBillofLading and searches for it.
            If (c.addUserAndRights) Then
                lblSaveResults.Text = "Save Successful"
                NewBillofLading = c.UserName
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                worker.Start()
                Exit Sub
            End If
            fill_Listview(c.UserName)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub updateInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As User = fromFields()
            ' Unless retyped, the password sent is blank, since lvResults_Click empties the box.
            ' The list is refilled and the form reset whether or not the edit succeeded.
            If (c.EditUserAndRights) Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            fill_Listview(c.UserName)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub deleteInfo()
        Dim c As User = fromFields()
        ' deleteuser returns a number, and zero is read as failure. Errors go to the Try in
        ' btnDelete_Click.
        If c.deleteuser = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        fill_Listview(" ")
        reset()
    End Sub
    Private Sub fill_Listview(ByVal value As String)
        Dim i As Integer = 0
        lvResults.Items.Clear()
        Try
            ' Blank values are sent as a single space, and a Nothing result becomes an empty list.
            Dim tlist As ArrayList = New User().searchuser(IIf(value.Trim = "", " ", value))
            If tlist Is Nothing Then tlist = New ArrayList
            For Each c As User In tlist
                Dim lv1 As New ListViewItem(c.UserName)
                lv1.SubItems.Add(c.name)
                lv1.SubItems.Add(c.usergroup)
                lv1.Tag = c
                lvResults.Items.Add(lv1)
                i += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' i counts the rows added: 1 gives "1 Record Found", while 0 or 7 give "0 Records Found"
        ' or "7 Records Found".
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub cleaner()
        txtname.Text = ""
        txtUserName.Text = ""
        txtPassword.Text = ""
        cboUserGroup.Text = ""
        cboEmployee.SelectedIndex = -1
        ' Unchecks by index over the rights array, which matches clbRights once Load has filled
        ' it.
        For i As Integer = 0 To rights.Length - 1
            clbRights.SetItemChecked(i, False)
        Next
        lblId.Text = "0"
    End Sub
    Private Sub reset()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvResults.Enabled = True
        txtSearcher.Enabled = True
        btnLoadAll.Enabled = True
        worker.Start()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The caption, ampersand included, is the mode and must match what reset and
        ' lvResults_Click set.
        Select Case btnAdd.Text
            Case "&Add"
                cleaner()
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtSearcher.Enabled = False
                btnLoadAll.Enabled = False
                txtname.Focus()
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtname.Focus()
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Other captions mean Cancel, which drops the typed fields and rights through reset.
        If btnExit.Text = "E&xit" Then
            Me.Close()
        Else
            reset()
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", vbYesNo + vbQuestion, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Try
                deleteInfo()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Shows the clicked row in the fields; the row's record is kept in its Tag.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        Dim c As User = lvResults.SelectedItems(0).Tag
        txtname.Text = c.name
        txtUserName.Text = c.UserName
        ' The stored password is not shown; the box is emptied.
        txtPassword.Text = ""
        cboUserGroup.Text = c.usergroup
        ' Picks the employee by id among the combo items loaded in Load.
        selectEmployee(c.Employee.employeeid)
        For i As Integer = 0 To rights.Length - 1
            ' Reads each right by name and checks the row at the same index, with CBool turning
            ' the returned value into the checkbox state.
            clbRights.SetItemChecked(i, CBool(CallByName(c, rights(i), CallType.Get)))
        Next
        lblId.Text = c.userid.ToString
        ' As in AddPort, only the Admin and Accounts groups may delete.
        btnDelete.Enabled = UserGroup = "Admin" Or UserGroup = "Accounts"
        ' The Edit caption makes the next btnAdd click unlock the panel.
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadAll.Click
        fill_Listview(txtSearcher.Text.Trim)
    End Sub
    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearcher.KeyUp
        ' Enter runs the same search as the button.
        If e.KeyCode = Keys.Enter Then btnLoadAll.PerformClick()
    End Sub
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        ' Each worker.Start shows the messages for one interval; this tick clears them and stops
        ' the timer.
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub
    Private Sub AddUser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Rebuilt from the rights array so row i names rights(i), the alignment that fromFields,
        ' cleaner and lvResults_Click rely on.
        clbRights.Items.Clear()
        clbRights.Items.AddRange(rights)
        Dim cb As New loadsticombos
        ' Employees load before the list, so selectEmployee finds them when a row is clicked.
        cb.loademployees(cboEmployee)
        fill_Listview(" ")

    End Sub

End Class
