' Windows Forms screen for the tasks of one norrarix record, held in OHseID. It lists those tasks,
' adds, edits and deletes them through LansaVex.projecttask, manages each task's team, and edits
' the task's rows of PROJECTSUBTASKS in dgvSubTask. The constructors seed OHseID, empId and
' taskId, and Load fills the combos and picks the start mode from taskId. Clicking a list row
' copies its fixed columns into the edit fields and sets taskId and OHseID, which later saves,
' deletes and team calls use. btnAdd's caption acts as the mode shared by the button handlers, and
' worker clears the status labels after each result.
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Public Class UIProjectTask
    ''' <summary>
    ''' Id of the task being edited. A value of 0 means no task is loaded, so Load takes the
    ''' new-task branch, and saveInfo always sends 0 whatever this holds. fill_ListviewEmployee and
    ''' lvresults_Click overwrite it from column 9 of the chosen row.
    ''' </summary>
    Private taskId As Integer = 0
    ''' <summary>
    ''' Employee used by btnAddTeamMember_Click. It is set by the constructors that take emid and by
    ''' cboEmployees_SelectionChangeCommitted. While it is 0, Load also runs fill_Listview.
    ''' </summary>
    Private empId As Integer = 0
    ''' <summary>
    ''' Id of the norrarix whose tasks are listed and to which saves go. It is set by the
    ''' constructors, by a pick in cboHseBL, by btnBLOK_Click and btnSelectBL_Click, and from column
    ''' 7 of a clicked row.
    ''' </summary>
    Private OHseID As Integer = 0
    Private auser As LansaVex.User = New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True,
                                                           False, False, False, False, False, False,
                                                           False, False, False, False, False, False,
                                                           False, False, False, False, False, False,
                                                           True, True, False, True, True,
                                                           False, False, False, False, False, False,
                                                           False, False, False, False, False, False)
    Private projectendDate As Date
    Private prjStartDate As Date
    Private accId As Short = 0
    Private accItemId As Short = 0
    Private accCatName As String = ""
    ''' <summary>
    ''' Employee value passed to addprojecttask and editprojecttask and used by RegisterTeamMember.
    ''' It is -1 when chkbxAddtoAll is ticked, or when selectTaskTeam finds anything other than
    ''' exactly one member. It is 0 right after chkbxAddtoAll is unticked, and otherwise an employee
    ''' id from the team list or from cboTeammemberPnl.
    ''' </summary>
    Private tEmpID As Integer = 0
    ''' <summary>
    ''' Team member picked in lvTaskTeam; btnRemove_Click removes this employee from the current
    ''' task.
    ''' </summary>
    Private dEmpID As Integer = 0
    Private MasterID As Integer = 0
    ''' <summary>
    ''' One loader reused by most combo refreshes; cleaner, loadProjects, loadAccounts and
    ''' ProjectTeamMembers each make their own instead.
    ''' </summary>
    Dim ld As loadsticombos = New loadsticombos
    ''' <summary>
    ''' Bill text taken from the shared NewBillofLading when the form is reactivated.
    ''' btnSelectBL_Click looks up a norrarix by it and does nothing while it is empty.
    ''' </summary>
    Private hseBL As String = ""
    Private PortActivity As String = ""
    ''' <summary>
    ''' Grid source for dgvSubTask. myDataset replaces it with a new BindingSource on each call, so
    ''' anything still holding the old instance no longer sees the current table.
    ''' </summary>
    Dim bndsrcMyData As BindingSource = New BindingSource
    ''' <summary>
    ''' Created by myDataset with generated insert, update and delete commands. Button1_Click uses
    ''' it to write grid edits back and does nothing while it is Nothing.
    ''' </summary>
    Private WithEvents DataAdapter As MySqlDataAdapter
    Private mycon As LansaVex.conn = New LansaVex.conn
    Dim tasktype As String = ""
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' Opens on one norrarix with its name shown and lists all of its tasks. Because empId stays 0,
    ''' Load runs fill_Listview a second time.
    ''' </summary>
    Public Sub New(ByVal houseID As Integer, pr As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        OHseID = houseID
        txtProjName.Text = pr
        cboHseBL.Text = pr
        fill_Listview()
    End Sub
    ''' <summary>
    ''' Opens for one employee on one norrarix, with the project selector hidden. The list comes
    ''' from fill_ListviewEmployee, which puts the form straight into Update mode when exactly one
    ''' task is found.
    ''' </summary>
    Public Sub New(ByVal houseID As Integer, ByVal emid As Integer, pr As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblSelectProject.Visible = False
        cboHseBL.Visible = False
        OHseID = houseID
        empId = emid
        txtProjName.Text = pr
        cboHseBL.Text = pr
        fill_ListviewEmployee()
    End Sub
    ''' <summary>
    ''' Opens on a given task. With tskID above 0, Load loads that task for update; with 0, Load
    ''' presets cboTask from pPortActivity and enters Save mode. The activity text is also shown in
    ''' cbotaskType.
    ''' </summary>
    Public Sub New(ByVal houseID As Integer, ByVal emid As Integer, pr As String, ByVal tskID As Integer, Optional ByVal pPortActivity As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblSelectProject.Visible = False
        cboHseBL.Visible = False
        OHseID = houseID
        empId = emid
        txtProjName.Text = pr
        cboHseBL.Text = pr
        taskId = tskID
        PortActivity = pPortActivity
        cbotaskType.Text = pPortActivity
    End Sub
#Region "Methods"

    ''' <summary>
    ''' btnAdd's caption is the form's mode, shared with btnExit_Click, the list handlers and the
    ''' save routines. Add and Edit only unlock the panel and switch the caption, while Save and
    ''' Update write. The captions include the ampersand access-key marker, so a changed caption has
    ''' to match in every Case and every place that sets it; otherwise the click falls through the
    ''' Select and does nothing.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlmain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
            Case "&Edit"
                pnlmain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvresults.Enabled = False
            Case "&Save"
                saveInfo()
            Case "&Update"
                updateInfo()
        End Select
    End Sub
    ''' <summary>
    ''' Resets the entry fields after a save, update, delete or cancel. Clearing txtDuration1 raises
    ''' txtDuration1_TextChanged, which treats empty as 0 and leaves the end date alone. cboHseBL is
    ''' refilled with every norrarix for MasterID, replacing whatever list loadProjects or
    ''' selectBillLadingMBL had put there.
    ''' </summary>
    Sub cleaner()
        txtDuration1.Text = ""
        Dim ld As loadsticombos = New loadsticombos
        ld.loadNorrarix(cboHseBL, MasterID)
        dtpStartDate.Value = Now()
    End Sub
    ''' <summary>
    ''' Writes the edited task back under the current taskId. Task and duration must be filled in.
    ''' Progress and duration go through as typed, while an empty cost becomes 0. On success the
    ''' form returns to Add mode, and the list and team are reloaded.
    ''' </summary>
    Sub updateInfo()
        Try
            myerrors()
            If cboTask.Text = "" Or txtDuration1.Text = "" Then
                lblsaveresults.Text = "Please enter detail"
                Return
            End If
            ' The house id is taken from the combo only when none is set yet. A house already in
            ' OHseID is kept even if the combo shows another. If the combo text matches no item,
            ' SelectedItem is Nothing and the exception lands in the Catch, so nothing is
            ' sent and the result shows Update Unsuccessful.
            If OHseID = 0 And cboHseBL.Text = "" Then
                OHseID = 0
            ElseIf OHseID = 0 Then
                OHseID = CType(cboHseBL.SelectedItem, LansaVex.norrarix).norrarixid
            End If
            ' The norrarix passed here carries only OHseID as a meaningful value; the task fields,
            ' the dates without time of day, and the account ids from cboCostCenter make up the
            ' rest.
            Dim ltask As LansaVex.projecttask = New LansaVex.projecttask(taskId, New LansaVex.norrarix(OHseID, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "",
                                                                             Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                                             Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), cboTask.Text,
                                                                             dtpStartDate.Value.Date, dtpEndDate.Value.Date,
                                                                             txtDuration1.Text, txtProgress.Text,
                                                                             IIf(txtCost.Text = "", 0, txtCost.Text), 0, 0, New LansaVex.accountItem(accItemId, "", "", Nothing, Nothing, ""),
                                                                             New LansaVex.account(accId, "", "", Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", "", ""), cbotaskType.Text)
            ' tEmpID goes along with the update, with the values described at its field. The
            ' result is cast to Boolean, so any value that converts to True counts as success.
            If CType(ltask.editprojecttask(tEmpID), Boolean) = True Then
                lblsaveresults.Text = "Update Successful"
                cleaner()
                ' Unticking raises chkbxAllEmployees_CheckedChanged, which reloads
                ' cboTeammemberPnl with only this norrarix's employees.
                chkbxAllEmployees.Checked = False
                pnlmain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                ' If the reload finds exactly one task, fill_ListviewEmployee puts the form
                ' straight back into Update mode, replacing the Add caption set just above.
                fill_ListviewEmployee()
                selectTaskTeam()
            Else
                lblsaveresults.Text = "Update Unsuccessful"
            End If
            lvresults.Enabled = True
        Catch ex As Exception
            lblsaveresults.Text = "Update Unsuccessful"

        End Try
        ' Runs whether the update succeeded, failed or threw, so the result text is always cleared
        ' later by worker_Tick.
        worker.Start()
    End Sub
    ''' <summary>
    ''' Adds a new task with id 0 to the norrarix in OHseID. Only the task name is required; empty
    ''' duration, progress and cost are sent as 0. Any exception, including one from the combo cast
    ''' below, reports Save Unsuccessful.
    ''' </summary>
    Sub saveInfo()
        Try
            If cboTask.Text = "" Then
                ' This message goes to lblresults rather than lblsaveresults; worker_Tick clears
                ' both labels.
                lblresults.Text = "Task details needed"
                worker.Start()
                Return
            End If
            If OHseID = 0 And cboHseBL.Text = "" Then
                OHseID = 0
            ElseIf OHseID = 0 Then
                OHseID = CType(cboHseBL.SelectedItem, LansaVex.norrarix).norrarixid
            End If
            Dim pc As LansaVex.projecttask = New LansaVex.projecttask(0, New LansaVex.norrarix(OHseID, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "",
                                                                            Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                                            Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), cboTask.Text,
                                                                            dtpStartDate.Value.Date, dtpEndDate.Value.Date,
                                                                            IIf(txtDuration1.Text = "", 0, txtDuration1.Text),
                                                                            IIf(txtProgress.Text = "", 0, txtProgress.Text), IIf(txtCost.Text = "", 0, txtCost.Text),
                                                                            0, 0, New LansaVex.accountItem(accItemId, "", "", Nothing, Nothing, ""),
                                                                            New LansaVex.account(accId, "", "", Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", "", ""), cbotaskType.Text)
            ' On success the list is refilled by fill_Listview, which shows every task of OHseID
            ' rather than the employee's view.
            If CType(pc.addprojecttask(tEmpID), Boolean) = True Then
                lblsaveresults.Text = "Save Successful"
                cleaner()
                pnlmain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                fill_Listview()
            Else
                lblsaveresults.Text = "Save Unsuccessful"
            End If
            worker.Start()
        Catch ex As Exception
            lblsaveresults.Text = "Save Unsuccessful"
            worker.Start()

        End Try
    End Sub
    Sub myerrors()
    End Sub
#End Region
    ''' <summary>
    ''' Clears both status labels and stops worker, so each Start in this form shows a message for a
    ''' single interval before it disappears.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles worker.Tick
        lblsaveresults.Text = ""
        lblresults.Text = ""
        worker.Stop()
    End Sub
    ''' <summary>
    ''' Takes the bill text left in the shared NewBillofLading and empties that variable, so each
    ''' value is taken only once.
    ''' </summary>
    Private Sub UIProjectTask_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        If NewBillofLading <> "" Then
            hseBL = NewBillofLading
            NewBillofLading = ""
        End If
    End Sub
    ''' <summary>
    ''' Fills the task, account, project, employee and task-type combos before any list is loaded.
    ''' It then picks the start mode from taskId: above 0 loads that task for update, 0 opens a
    ''' blank form ready to save, and a negative id only lists the employee's tasks.
    ''' </summary>
    Private Sub projecttasks_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both branches enable the panel and show btnAdd. The listed groups differ only in also
        ' seeing chkbxAllEmployees, which lets a team member be picked from all employees.
        If UserGroup = "Accounting" Or UserGroup = "Operations Manager" Or UserGroup = "Boss" Or UserGroup = "Accounts" Or UserGroup = "Admin" Or UserGroup = "Marketing" Then
            pnlmain.Enabled = True
            btnAdd.Visible = True
            chkbxAllEmployees.Visible = True
        Else
            chkbxAllEmployees.Visible = False
            pnlmain.Enabled = True
            btnAdd.Visible = True
        End If
        loadTask()
        loadAccounts()
        loadProjects()
        ld.loadEmployeeNorrarixs(cboEmployees, OHseID, MasterID)
        ld.loadNorrarixEmployees(cboTeammemberPnl, OHseID)
        ld.loadTrackingTables(cbotaskType)
        ' With an employee set, the list comes from the constructor or from the taskId branches
        ' below; with taskId 0, Load itself adds none.
        If empId = 0 Then
            fill_Listview()
        End If

        If taskId > 0 Then
            loadTaskToUpdate()
            fill_ListviewEmployee()
        ElseIf taskId = 0 Then
            ' Maps a port activity name to a preset task name: for example, trackingidf puts IDF
            ' in cboTask. trackingnodeliveryreason and any unlisted name leave cboTask as it is.
            If PortActivity = "trackingbillofentry" Then
                cboTask.Text = "BOE"
            End If
            If PortActivity = "trackingexamination" Then
                cboTask.Text = "SHIPPING LINE RELEASE AND EXAMINATION"
            End If
            If PortActivity = "trackingfcvr" Then
                cboTask.Text = "CUSTOM VERIFICATION"
            End If
            If PortActivity = "trackingidf" Then
                cboTask.Text = "IDF"
            End If
            If PortActivity = "trackingnodeliveryreason" Then

            End If
            ' A new task has no id yet, so Delete stays off and the form opens ready to save.
            btnDelete.Enabled = False
            pnlmain.Enabled = True
            lvresults.Enabled = True
            btnAdd.Text = "&Save"
            btnExit.Text = "&Cancel"
        Else
            fill_ListviewEmployee()
        End If
    End Sub
    ''' <summary>
    ''' The listed groups see every norrarix for MasterID; anyone else sees only those linked to
    ''' myEmployeeID. Loader errors are swallowed without a message.
    ''' </summary>
    Private Sub loadProjects()
        Try
            If UserGroup = "Admin" Or UserGroup = "Operations Manager" Or UserGroup = "Boss" Or UserGroup = "Super User" Or UserGroup = "Accounting" Or UserGroup = "Accounts" Or UserGroup = "Accounts-Limited" Then
                Dim lds As loadsticombos = New loadsticombos
                lds.loadNorrarix(cboHseBL, MasterID)
            Else
                Dim ldse As loadsticombos = New loadsticombos
                ldse.loadEmployeeNorrarixs(cboHseBL, myEmployeeID, MasterID)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' An Exit caption closes the form with DialogResult OK. Any other caption acts as Cancel: it
    ''' clears the fields and returns to Add mode with the list enabled.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
                Me.DialogResult = DialogResult.OK
            Case Else
                cleaner()
                pnlmain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvresults.Enabled = True
                btnAdd.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Lists every task of the norrarix in OHseID; the query object carries only that id, with
    ''' taskId 0. Each row keeps a fixed column order: 0 TaskName, 1 taskStart, 2 taskEnd, 3
    ''' percentComplete, 4 duration, 5 cost, 6 actualCost, 7 norrarixid, 8 hourlyRate, 9 TaskId, 10
    ''' billoflading. lvresults_Click and the single-row branches read these columns back by index,
    ''' so adding or moving a column means changing every one of those readers.
    ''' </summary>
    Private Sub fill_Listview()
        Try

            Dim counter As Integer = 0
            Dim plp As ArrayList
            Dim ql As LansaVex.projecttask = New LansaVex.projecttask(0, New LansaVex.norrarix(OHseID, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "",
                                                                          Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                                          Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), "", Nothing, Nothing, 0, 0, 0, 0, 0, Nothing, Nothing, "")
            lvresults.Items.Clear()
            Dim dbrow As ListViewItem
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Any error, including a Nothing result, which makes the For Each throw, lands in the
            ' silent Catch. The list is then left cleared and the count label unchanged.
            plp = ql.selectprojecttask

            Dim x As LansaVex.projecttask
            For Each x In plp
                dbrow = New ListViewItem(x.TaskName)
                With dbrow.SubItems
                    .Add(x.taskStart)
                    .Add(x.taskEnd)
                    .Add(x.percentComplete)
                    .Add(x.duration)
                    .Add(x.cost)
                    .Add(x.actualCost)
                    .Add(x.Norrarix.norrarixid)
                    .Add(x.hourlyRate)
                    .Add(x.TaskId)
                    .Add(x.Norrarix.billoflading)
                End With
                lvresults.Items.Add(dbrow)
                counter = counter + 1
            Next

            ' Count wording: 1 gives 1 Record Found, 0 gives 0 Records Found, and 4 gives 4
            ' Records Found.
            If counter = 1 Then
                lblresults.Text = 1 & " Record Found"
            Else
                lblresults.Text = counter & " Records Found"
            End If
            worker.Start()
            Windows.Forms.Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists tasks through the selectprojecttask overload that takes myEmployeeID, with the query
    ''' object carrying taskId and OHseID. Exactly one row is loaded straight into the edit fields
    ''' and the form goes to Update mode. Any other count returns to Add mode with a Cancel caption
    ''' and Delete off.
    ''' </summary>
    Private Sub fill_ListviewEmployee()
        Try

            Dim counter As Integer = 0
            Dim plp As ArrayList
            Dim ql As LansaVex.projecttask = New LansaVex.projecttask(taskId, New LansaVex.norrarix(OHseID, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "",
                                                                          Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                                          Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), "", Nothing, Nothing, 0, 0, 0, 0, 0, Nothing, Nothing, "")
            lvresults.Items.Clear()
            Dim dbrow As ListViewItem
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            plp = ql.selectprojecttask(myEmployeeID)
            ' A Nothing result returns at once, leaving the list cleared, the count label
            ' unchanged and the cursor not reset here.
            If plp Is Nothing Then
                Return
            End If
            Dim x As LansaVex.projecttask
            For Each x In plp
                dbrow = New ListViewItem(x.TaskName)
                With dbrow.SubItems
                    .Add(x.taskStart)
                    .Add(x.taskEnd)
                    .Add(x.percentComplete)
                    .Add(x.duration)
                    .Add(x.cost)
                    .Add(x.actualCost)
                    .Add(x.Norrarix.norrarixid)
                    .Add(x.hourlyRate)
                    .Add(x.TaskId)
                    .Add(x.Norrarix.billoflading)
                End With
                lvresults.Items.Add(dbrow)
                counter = counter + 1
            Next

            If counter = 1 Then
                lblresults.Text = 1 & " Record Found"
            Else
                lblresults.Text = counter & " Records Found"
            End If
            worker.Start()
            ' Column indexes follow the layout described at fill_Listview. The dates are read back
            ' from their display text, so they parse under the same current culture they were
            ' written with.
            If lvresults.Items.Count = 1 Then
                pnlmain.Enabled = False
                ' A failure inside this block, such as text that will not parse as a date, stops
                ' part way. Fields set before it keep their new values, and the panel stays
                ' disabled.
                Try
                    Dim firstRow As ListViewItem = lvresults.Items(0)
                    With firstRow
                        cboTask.Text = .Text
                        cboHseBL.Text = .SubItems.Item(10).Text
                        dtpStartDate.Value = CType(.SubItems.Item(1).Text, Date)
                        dtpEndDate.Value = CType(.SubItems.Item(2).Text, Date)
                        txtDuration1.Text = .SubItems.Item(4).Text
                        txtCost.Text = .SubItems.Item(5).Text
                        txtProgress.Text = .SubItems.Item(3).Text
                        ' Column 9 text is converted to Integer: a row with TaskId 42 sets taskId
                        ' to 42, which the later update, delete and team calls then use.
                        taskId = .SubItems.Item(9).Text
                        OHseID = CType(.SubItems.Item(7).Text, Integer)
                    End With
                    selectTaskTeam()
                    pnlAssignees.Enabled = True
                    pnlmain.Enabled = True
                    btnAdd.Text = "&Update"
                Catch ex As Exception
                End Try

            Else
                btnDelete.Enabled = False
                pnlmain.Enabled = False
                lvresults.Enabled = True
                btnAdd.Text = "&Add"
                btnExit.Text = "&Cancel"
            End If

            Windows.Forms.Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds the same query from taskId, OHseID and myEmployeeID as fill_ListviewEmployee, and
    ''' applies the same single-row and multi-row handling to the result.
    ''' </summary>
    Private Sub fill_ListviewEmployeeByTask()
        Try

            Dim counter As Integer = 0
            Dim plp As ArrayList
            Dim ql As LansaVex.projecttask = New LansaVex.projecttask(taskId, New LansaVex.norrarix(OHseID, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "",
                                                                          Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                                          Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), "", Nothing, Nothing, 0, 0, 0, 0, 0, Nothing, Nothing, "")
            lvresults.Items.Clear()
            Dim dbrow As ListViewItem
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            plp = ql.selectprojecttask(myEmployeeID)
            If plp Is Nothing Then
                Return
            End If
            Dim x As LansaVex.projecttask
            For Each x In plp
                dbrow = New ListViewItem(x.TaskName)
                With dbrow.SubItems
                    .Add(x.taskStart)
                    .Add(x.taskEnd)
                    .Add(x.percentComplete)
                    .Add(x.duration)
                    .Add(x.cost)
                    .Add(x.actualCost)
                    .Add(x.Norrarix.norrarixid)
                    .Add(x.hourlyRate)
                    .Add(x.TaskId)
                    .Add(x.Norrarix.billoflading)
                End With
                lvresults.Items.Add(dbrow)
                counter = counter + 1
            Next

            If counter = 1 Then
                lblresults.Text = 1 & " Record Found"
            Else
                lblresults.Text = counter & " Records Found"
            End If
            worker.Start()
            If lvresults.Items.Count = 1 Then
                pnlmain.Enabled = False
                Try
                    Dim firstRow As ListViewItem = lvresults.Items(0)
                    With firstRow
                        cboTask.Text = .Text
                        cboHseBL.Text = .SubItems.Item(10).Text
                        dtpStartDate.Value = CType(.SubItems.Item(1).Text, Date)
                        dtpEndDate.Value = CType(.SubItems.Item(2).Text, Date)
                        txtDuration1.Text = .SubItems.Item(4).Text
                        txtCost.Text = .SubItems.Item(5).Text
                        txtProgress.Text = .SubItems.Item(3).Text
                        taskId = .SubItems.Item(9).Text
                        OHseID = CType(.SubItems.Item(7).Text, Integer)
                    End With
                    selectTaskTeam()
                    pnlAssignees.Enabled = True
                    pnlmain.Enabled = True
                    btnAdd.Text = "&Update"
                Catch ex As Exception
                End Try

            Else
                btnDelete.Enabled = False
                pnlmain.Enabled = False
                lvresults.Enabled = True
                btnAdd.Text = "&Add"
                btnExit.Text = "&Cancel"
            End If

            Windows.Forms.Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the selected row into the edit fields using the column layout from fill_Listview, and
    ''' points taskId and OHseID at it. It then refills cboEmployees with that norrarix's employees
    ''' and loads the task's team. The panel stays locked until Edit is clicked. The caption and
    ''' Delete change even when the Try fails, for example when no row is selected.
    ''' </summary>
    Private Sub lvresults_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvresults.Click
        pnlmain.Enabled = False
        Try
            Dim dbRow As ListViewItem = lvresults.SelectedItems.Item(0)
            With dbRow
                cboTask.Text = .Text
                cboHseBL.Text = .SubItems.Item(10).Text
                dtpStartDate.Value = CType(.SubItems.Item(1).Text, Date)
                dtpEndDate.Value = CType(.SubItems.Item(2).Text, Date)
                txtDuration1.Text = .SubItems.Item(4).Text
                txtCost.Text = .SubItems.Item(5).Text
                txtProgress.Text = .SubItems.Item(3).Text
                taskId = .SubItems.Item(9).Text
                OHseID = CType(.SubItems.Item(7).Text, Integer)
            End With
            ld.loadNorrarixEmployees(cboEmployees, OHseID)
            selectTaskTeam()
            pnlAssignees.Enabled = True
        Catch ex As Exception
        End Try

        btnDelete.Enabled = True
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub
    Private Sub btnSearch_Click(sender As Object, e As EventArgs)
        fill_Listview()
    End Sub
    ''' <summary>
    ''' KeyUp arrives after the arrow key has moved the selection, so reusing the click handler
    ''' loads the newly selected row.
    ''' </summary>
    Private Sub lvresults_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles lvresults.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvresults_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Switches the form to the chosen norrarix: OHseID, both employee combos and the task list
    ''' follow it, and the name box shows its billoflading. Remove is enabled only for Admin, Boss
    ''' and Operations Manager.
    ''' </summary>
    Private Sub CboProject_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs)
        OHseID = CType(cboHseBL.SelectedItem, LansaVex.norrarix).norrarixid
        ld.loadNorrarixEmployees(cboTeammemberPnl, OHseID)
        txtProjName.Text = CType(cboHseBL.SelectedItem, LansaVex.norrarix).billoflading
        fill_Listview()
        lnkProjectMembers.Enabled = True
        ProjectTeamMembers()
        pnlAssignees.Enabled = False
        If UserGroup = "Admin" Or UserGroup = "Boss" Or UserGroup = "Operations Manager" Then
            btnRemove.Enabled = True
        Else
            btnRemove.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs when the end picker's calendar closes. An end earlier than the start pulls the start
    ''' back to it first, so the day count cannot be negative. For example, start 10 June and a
    ''' chosen end of 8 June give start 8 June and duration 0, which txtDuration1_TextChanged
    ''' ignores.
    ''' </summary>
    Private Sub dtpEndDate_CloseUp(ByVal sender As Object, ByVal e As EventArgs) Handles dtpEndDate.CloseUp
        Try
            If dtpEndDate.Value < dtpStartDate.Value Then
                dtpStartDate.Value = dtpEndDate.Value
            End If
            ' This counts calendar days between the two dates, ignoring time of day. A start of 3
            ' June 09:00 and an end of 10 June 08:00 give 7. Setting the text raises
            ' txtDuration1_TextChanged, which then sets the end to the start date at midnight
            ' plus those days, here 10 June.
            txtDuration1.Text = CType((dtpEndDate.Value.Date - dtpStartDate.Value.Date).Days, String)
            If dtpEndDate.Value.Date < dtpStartDate.Value.Date Then
                MsgBox("Please check start date")
                dtpEndDate.Value = dtpStartDate.Value.Date
                Return
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Pushes the end forward when the new start passes it, then resets any start earlier than
    ''' prjStartDate to prjStartDate. The duration text is not recomputed here.
    ''' </summary>
    Private Sub dtpStartDate_CloseUp(ByVal sender As Object, ByVal e As EventArgs) Handles dtpStartDate.CloseUp

        If dtpEndDate.Value < dtpStartDate.Value Then
            dtpEndDate.Value = dtpStartDate.Value
        End If
        If prjStartDate.Date > dtpStartDate.Value.Date Then
            MsgBox("Task Start Date cannot come before Norrarix Start Date" + vbCrLf + "Norrarix Start: " + CType(prjStartDate, String), MsgBoxStyle.Information, "Norrarix Date")
            dtpStartDate.Value = prjStartDate
        Else
        End If
    End Sub
    ''' <summary>
    ''' Turns a whole-day duration into an end date: start 3 June 14:30 with text 4 gives end 7 June
    ''' at midnight. Empty text counts as 0 and, like 0 or a negative number, leaves the end date
    ''' untouched. Text that is not a number throws, and the exception is ignored.
    ''' </summary>
    Private Sub txtDuration1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtDuration1.TextChanged
        Try
            If CType(IIf(txtDuration1.Text = "", 0, txtDuration1.Text), Integer) > 0 Then
                dtpEndDate.Value = DateAdd(DateInterval.Day, CInt(txtDuration1.Text), dtpStartDate.Value.Date)
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Adds empId to the team of the current taskId. After a success the button stays disabled
    ''' until another pick in cboEmployees re-enables it, so repeated clicks do not resend the same
    ''' pair.
    ''' </summary>
    Private Sub btnAddTeamMember_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddTeamMember.Click
        Try
            Dim tm As LansaVex.projecttaskTeam = New LansaVex.projecttaskTeam(New LansaVex.projecttask(taskId, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ""),
                                                                                  New LansaVex.employee(empId, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "",
                                                                                  Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY",
                                                                                  Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False))
            ' Only a result that converts to True refreshes the team; a failure shows nothing.
            If CType(tm.addprojecttaskTeam(), Boolean) = True Then
                selectTaskTeam()
                btnAddTeamMember.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub cboEmployees_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboEmployees.SelectionChangeCommitted
        empId = CType(cboEmployees.SelectedItem, LansaVex.employee).employeeid
        btnAddTeamMember.Enabled = True
    End Sub
    ''' <summary>
    ''' Reloads lvTaskTeam for taskId, one row per member with Fullname and with employeeid in
    ''' column 1. It sets tEmpID to the member's id when there is exactly one member, otherwise to
    ''' -1; a task with two members gives -1. The query runs before the Try, so its errors reach the
    ''' caller, and each caller here calls it inside a Try.
    ''' </summary>
    Private Sub selectTaskTeam()
        Dim tp As LansaVex.projecttaskTeam = New LansaVex.projecttaskTeam(New LansaVex.projecttask(taskId, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ""), Nothing)
        Dim plp As ArrayList = tp.selectprojecttaskTeam()
        Dim dbrow As ListViewItem
        Try
            lvTaskTeam.Items.Clear()
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim x As LansaVex.projecttaskTeam
            For Each x In plp
                dbrow = New ListViewItem(x.myemployee.Fullname)
                With dbrow.SubItems
                    .Add(x.myemployee.employeeid)
                End With
                lvTaskTeam.Items.Add(dbrow)
            Next
            If lvTaskTeam.Items.Count = 1 Then
                Dim dbRow1 As ListViewItem = lvTaskTeam.Items(0)
                tEmpID = dbRow1.SubItems.Item(1).Text
            Else
                tEmpID = -1
            End If
            Windows.Forms.Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens UINorrarixTeamMembers for OHseID and reloads cboEmployees once that form closes, so
    ''' members added there can be picked for a task.
    ''' </summary>
    Private Sub lnkProjectMembers_LinkClicked(ByVal sender As Object, ByVal e As EventArgs) Handles lnkProjectMembers.LinkClicked
        Try
            Dim fr As New UINorrarixTeamMembers(OHseID)
            fr.ShowDialog()
            ProjectTeamMembers()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ProjectTeamMembers()
        Dim emp As loadsticombos = New loadsticombos
        emp.loadEmployeeNorrarixs(cboEmployees, OHseID, MasterID)
    End Sub
    ''' <summary>
    ''' Opens the default UICurrentShipment instance modally; this handler reads nothing back from
    ''' it.
    ''' </summary>
    Private Sub krbtnSelectProject_Click(ByVal sender As Object, ByVal e As EventArgs) Handles krbtnSelectProject.Click
        UICurrentShipment.ShowDialog()
    End Sub
    ''' <summary>
    ''' Looks up a norrarix by the text in txtProjectNo. When that text is not empty, it makes the
    ''' result current and lists its tasks. The lookup runs even for empty text, but its result is
    ''' then discarded.
    ''' </summary>
    Private Sub btnBLOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBLOK.Click
        Try
            Dim q As LansaVex.norrarix = New LansaVex.norrarix(0, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "",
                                                                             Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                                             Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            q.billoflading = txtProjectNo.Text
            q = q.selectHouseByHseLading(txtProjectNo.Text)
            If txtProjectNo.Text.Length > 0 Then
                OHseID = q.norrarixid
                txtProjName.Text = q.billoflading
                fill_Listview()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Copies the chosen account item's ids and names into fields; accId and accItemId go into
    ''' every save and update. CShort throws for ids outside the Short range, above 32767. The Catch
    ''' stops there, so fields after the failing line keep their earlier values.
    ''' </summary>
    Private Sub cboCostCenter_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboCostCenter.SelectedIndexChanged
        Try
            accId = CShort(CType(cboCostCenter.SelectedItem, LansaVex.accountItem).Account.accountId)
            accItemId = CShort(CType(cboCostCenter.SelectedItem, LansaVex.accountItem).AccountItemId)
            accCatName = CType(cboCostCenter.SelectedItem, LansaVex.accountItem).Account.accountCategory.accountCategoryName
            accName = CType(cboCostCenter.SelectedItem, LansaVex.accountItem).Account.accountName
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills cboCostCenter, whose selection handler supplies accId and accItemId.
    ''' </summary>
    Private Sub loadAccounts()
        Dim ld As loadsticombos = New loadsticombos
        ' No currency is chosen on this screen, so currency id 0 is passed.
        ld.loadTransferToAccount(cboCostCenter, 0)
    End Sub
    ''' <summary>
    ''' Copies the chosen task's TaskType into cbotaskType, which is sent as the type of every saved
    ''' or updated task. Typed text that matches no item gives a Nothing SelectedItem, so the cast
    ''' throws and cbotaskType keeps its value.
    ''' </summary>
    Private Sub cboTask_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboTask.SelectedIndexChanged
        Try
            tasktype = CType(cboTask.SelectedItem, LansaVex.task).TaskType
            cbotaskType.Text = tasktype
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Builds a dropdown column whose name, header and bound field are all SubTask, taken from
    ''' ColumnName. The list opens 160 pixels wide and shows three items before scrolling.
    ''' </summary>
    Private Function CreateComboBoxColumn() As DataGridViewComboBoxColumn
        Dim column As DataGridViewComboBoxColumn = New DataGridViewComboBoxColumn
        Dim cell As DataGridViewComboBoxCell = New DataGridViewComboBoxCell()
        With column
            .Name = ColumnName.SubTask.ToString()
            .DataPropertyName = ColumnName.SubTask.ToString()
            .HeaderText = ColumnName.SubTask.ToString()
            .DropDownWidth = 160
            .Width = 90
            .MaxDropDownItems = 3
            .FlatStyle = FlatStyle.Flat
            .CellTemplate = cell
        End With
        Return column
    End Function
    ''' <summary>
    ''' myDataset must run first because it swaps bndsrcMyData for a new source; binding dgvSubTask
    ''' afterwards shows the fresh table. With AutoGenerateColumns on, the grid creates one column
    ''' per table column.
    ''' </summary>
    Private Sub loadsubtasksDataset()
        Try
            dgvSubTask.AutoGenerateColumns = True
            myDataset()
            dgvSubTask.DataSource = bndsrcMyData
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reads the subtasks of taskId from PROJECTSUBTASKS into a new table, binds it to a new
    ''' bndsrcMyData and keeps the adapter for later saves. MySqlCommandBuilder derives the insert,
    ''' update and delete commands from the SELECT. The update and delete commands need the table's
    ''' primary key among the columns read. If connect returns False, Nothing is returned and the
    ''' previous source stays. An error shows its message and also returns Nothing.
    ''' </summary>
    Private Function myDataset() As DataTable
        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                Using ds As New DataSet
                    DataAdapter = New MySqlDataAdapter("SELECT * FROM PROJECTSUBTASKS where taskID = @taskID", mycon._cn)
                    ' taskId goes in as a parameter value, so the SQL text stays the same whatever
                    ' the id.
                    DataAdapter.SelectCommand.Parameters.AddWithValue("@taskID", taskId)
                    Dim cb As New MySqlCommandBuilder(DataAdapter)
                    bndsrcMyData = New BindingSource
                    DataAdapter.UpdateCommand = cb.GetUpdateCommand
                    DataAdapter.DeleteCommand = cb.GetDeleteCommand
                    DataAdapter.InsertCommand = cb.GetInsertCommand
                    Dim dtb As New DataTable
                    DataAdapter.Fill(dtb)
                    bndsrcMyData.DataSource = dtb
                    Return dtb
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "task task Selection")
            Return Nothing
        Finally

        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Writes the grid's added, changed and deleted rows back through the generated commands. If
    ''' myDataset has not run yet, DataAdapter or the table is Nothing and nothing is sent.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dbTable As DataTable = CType(bndsrcMyData.DataSource, DataTable)
        If DataAdapter Is Nothing OrElse dbTable Is Nothing Then
            Return
        End If
        DataAdapter.Update(dbTable)
        ' Marks every remaining row as unchanged, so the same edits are not sent again on the next
        ' click.
        dbTable.AcceptChanges()
    End Sub
    Private Sub dgvSubTask_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSubTask.CellEndEdit
    End Sub
    Private Sub dgvSubTask_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSubTask.CellContentClick
    End Sub
    ''' <summary>
    ''' Removing a bound row deletes it from the DataTable. The database row is deleted only when
    ''' Button1_Click runs the update.
    ''' </summary>
    Private Sub btnDeleteSubTask_Click(sender As Object, e As EventArgs) Handles btnDeleteSubTask.Click
        For Each row As DataGridViewRow In dgvSubTask.SelectedRows
            dgvSubTask.Rows.Remove(row)
        Next
    End Sub
    ''' <summary>
    ''' Shows a box naming the error context, then one more box for each of the four contexts
    ''' tested. A ConstraintException, such as a duplicate key in the table, is marked on the row
    ''' and cell, and setting ThrowException to False stops it from being thrown.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles dgvSubTask.DataError
        MessageBox.Show("Error happened " + e.Context.ToString())
        If (e.Context = DataGridViewDataErrorContexts.Commit) Then
            MessageBox.Show("Commit error")
        End If
        If (e.Context = DataGridViewDataErrorContexts.CurrentCellChange) Then
            MessageBox.Show("Cell change")
        End If
        If (e.Context = DataGridViewDataErrorContexts.Parsing) Then
            MessageBox.Show("parsing error")
        End If
        If (e.Context = DataGridViewDataErrorContexts.LeaveControl) Then
            MessageBox.Show("leave control error")
        End If

        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = DirectCast(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            e.ThrowException = False
        End If
    End Sub
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        deleteInfo()
    End Sub
    ''' <summary>
    ''' Deletes the task in taskId. A return of 0 counts as failure. Any other value resets the form
    ''' to Add mode and relists all tasks of OHseID. Errors are swallowed without a message.
    ''' </summary>
    Private Sub deleteInfo()
        Try
            Dim lt As LansaVex.projecttask = New LansaVex.projecttask(0, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "")
            lt.TaskId = taskId
            If lt.deleteprojecttask = 0 Then
                lblsaveresults.Text = "Delete Unsuccessful"
                worker.Start()
            Else
                lblsaveresults.Text = "Delete Successful"
                lvresults.Enabled = True
                cleaner()
                pnlmain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
                fill_Listview()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Registers tEmpID as a team member of the norrarix in OHseID through addteammemberAtTask,
    ''' with a User built from myuserid. The result is not checked and errors are swallowed, so a
    ''' failed registration shows nothing.
    ''' </summary>
    Private Sub RegisterTeamMember()
        Try
            Dim tm As LansaVex.teammember = New LansaVex.teammember(0, New LansaVex.employee(tEmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "",
                                                                                  Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY",
                                                                                  Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                                                        Nothing,
                                                                        New LansaVex.norrarix(OHseID, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "",
                                                                             Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                                             Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                                        New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True,
                                                                                False, False, False, False, False, False,
                                                                                False, False, False, False, False, False,
                                                                                False, False, False, False, False, False,
                                                                                True, True, False, True, True,
                                                                                False, False, False, False, False, False,
                                                                                False, False, False, False, False, False), Nothing, Nothing, "", 0)
            tm.addteammemberAtTask("")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Picking someone in cboTeammemberPnl makes them tEmpID for the next save or update. While
    ''' chkbxAllEmployees is ticked, the combo lists all employees and the pick is also registered
    ''' on the norrarix right away.
    ''' </summary>
    Private Sub StiComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboTeammemberPnl.SelectionChangeCommitted
        Try
            ' If the box was ticked, unticking it raises chkbxAddtoAll_CheckedChanged, which sets
            ' tEmpID to 0 before the assignment below.
            chkbxAddtoAll.Checked = False
            tEmpID = CType(cboTeammemberPnl.SelectedItem, LansaVex.employee).employeeid
            If chkbxAllEmployees.Checked = True Then
                RegisterTeamMember()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A ticked box sends -1 as tEmpID; unticking it sends 0 until another employee is picked.
    ''' </summary>
    Private Sub chkbxAddtoAll_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkbxAddtoAll.CheckedChanged
        Try
            If chkbxAddtoAll.Checked = True Then
                tEmpID = -1
            Else
                tEmpID = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores the clicked member's id from column 1 for btnRemove_Click. Only Admin, Boss and
    ''' Operations Manager get the Remove button enabled. With no selection the Try ends silently
    ''' and dEmpID keeps its old value.
    ''' </summary>
    Private Sub lvTaskTeam_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvTaskTeam.Click
        Try
            Dim dbRow As ListViewItem = lvTaskTeam.SelectedItems.Item(0)
            With dbRow
                dEmpID = CType(.SubItems.Item(1).Text, Integer)
            End With
            If UserGroup = "Admin" Or UserGroup = "Boss" Or UserGroup = "Operations Manager" Then
                btnRemove.Enabled = True
            Else
                btnRemove.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Removes dEmpID from the team of taskId. Only a result of exactly 1 refreshes the list and
    ''' disables Remove; a result of 0 or 2 leaves both as they were.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemove.Click
        Try
            Dim tm As LansaVex.projecttaskTeam = New LansaVex.projecttaskTeam(New LansaVex.projecttask(taskId, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ""),
                                                                                  New LansaVex.employee(dEmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "",
                                                                                  Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY",
                                                                                  Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False))
            If tm.deleteprojecttaskTeam() = 1 Then
                selectTaskTeam()
                btnRemove.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Switches cboTeammemberPnl between every employee and the employees of OHseID. Picks are
    ''' registered on the norrarix only while the full list is shown.
    ''' </summary>
    Private Sub chkbxAllEmployees_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkbxAllEmployees.CheckedChanged
        If chkbxAllEmployees.Checked Then
            ld.loademployees(cboTeammemberPnl)
        Else
            ld.loadNorrarixEmployees(cboTeammemberPnl, OHseID)
        End If
    End Sub

    Private Sub CboProject_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub loadTask()
        ld.loadTasks(cboTask)
    End Sub

    ''' <summary>
    ''' Reloads cboTask after the task editor closes, so tasks created there appear.
    ''' </summary>
    Private Sub btnTask_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTask.Click
        UITask.ShowDialog()
        loadTask()
    End Sub
    ''' <summary>
    ''' Fetches taskId and fills the name, progress and dates, then opens the panel in Update mode
    ''' with the list locked. Duration and cost are not filled here. Load runs fill_ListviewEmployee
    ''' right after, and its single-row branch can overwrite these fields, OHseID and taskId.
    ''' </summary>
    Private Sub loadTaskToUpdate()
        Try
            Dim gt As LansaVex.projecttask = New LansaVex.projecttask(taskId, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "")
            gt = gt.selectprojecttaskByTaskID()
            cboTask.Text = gt.TaskName
            txtProgress.Text = gt.percentComplete
            ' Setting the picker values in code does not raise the CloseUp handlers, so no
            ' duration is recomputed here.
            dtpStartDate.Value = gt.taskStart
            dtpEndDate.Value = gt.taskEnd
            pnlmain.Enabled = True
            lvresults.Enabled = False
            btnAdd.Text = "&Update"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpEndDate_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtpEndDate.ValueChanged

    End Sub

    ''' <summary>
    ''' Does nothing until a master bill has been typed in.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        If txtMasterBillofLading.Text = "" Then
            Return
        End If
        selectBillLadingMBL()
    End Sub
    ''' <summary>
    ''' Replaces cboHseBL's items with every norrarix returned for the trimmed master bill text. No
    ''' match leaves the combo empty and PictureBox1 as it was; any match shows PictureBox1. The
    ''' cursor is put back on every path.
    ''' </summary>
    Private Sub selectBillLadingMBL()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Clearing can raise cboHseBL_SelectedIndexChanged with no selected item, which that
            ' handler ignores.
            cboHseBL.Items.Clear()
            Dim q As LansaVex.norrarix = New LansaVex.norrarix(0, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "",
                                                                             Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                                             Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim mbl As String = txtMasterBillofLading.Text.Trim
            Dim plp As ArrayList
            plp = q.selectClientBillMBL(mbl)
            If plp.Count = 0 Then
                Me.Cursor = Cursors.Default
                Return
            End If
            PictureBox1.Visible = True
            For Each house As LansaVex.norrarix In plp
                cboHseBL.Items.Add(house)
            Next
            ' These are property names on norrarix, so renaming those properties breaks the
            ' display.
            cboHseBL.DisplayMember = "housecombo"
            cboHseBL.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Makes the same switch as CboProject_SelectionChangeCommitted, but the name box shows the
    ''' oceanmaster's billoflading. The Nothing guard covers the moments when the list is cleared or
    ''' refilled.
    ''' </summary>
    Private Sub cboHseBL_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboHseBL.SelectedIndexChanged
        If cboHseBL.SelectedItem Is Nothing Then
            Return
        End If
        OHseID = CType(cboHseBL.SelectedItem, LansaVex.norrarix).norrarixid
        ld.loadNorrarixEmployees(cboTeammemberPnl, OHseID)
        txtProjName.Text = CType(cboHseBL.SelectedItem, LansaVex.norrarix).oceanmaster.billoflading
        fill_Listview()
        lnkProjectMembers.Enabled = True
        ProjectTeamMembers()
        pnlAssignees.Enabled = False
        If UserGroup = "Admin" Or UserGroup = "Boss" Or UserGroup = "Operations Manager" Then
            btnRemove.Enabled = True
        Else
            btnRemove.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' After the shipment dialog closes, looks up the norrarix by hseBL and makes it current,
    ''' naming it as its billoflading followed by the consignee name. hseBL is not cleared
    ''' afterwards, so a later click with no new value reloads the same norrarix.
    ''' </summary>
    Private Sub btnSelectBL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectBL.Click

        Try
            UICurrentShipment.ShowDialog()
            If hseBL.Length > 0 Then
                Dim q As LansaVex.norrarix = New LansaVex.norrarix(0, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "",
                                                                                 Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                                                 Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                q = q.selectHouseByHseLading(hseBL)
                OHseID = q.norrarixid
                ld.loadNorrarixEmployees(cboTeammemberPnl, OHseID)
                txtProjName.Text = q.billoflading + " - " + q.consignee.name
                fill_Listview()
                lnkProjectMembers.Enabled = True
                ProjectTeamMembers()
                pnlAssignees.Enabled = False
                If UserGroup = "Admin" Or UserGroup = "Boss" Or UserGroup = "Operations Manager" Then
                    btnRemove.Enabled = True
                Else
                    btnRemove.Enabled = False
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Names for the subtask grid columns; CreateComboBoxColumn uses SubTask for the column name,
    ''' header and bound field.
    ''' </summary>
    Public Enum ColumnName
        SubTask
        SubTaskStart
        SubTaskEnd
        SubTaskDuration
        SubTaskCost
        SubTaskID
    End Enum
    ''' <summary>
    ''' Grid column whose cells edit dates with a picker. The CellTemplate setter accepts Nothing or
    ''' any cell whose type CalendarCell can be assigned to, and throws InvalidCastException for any
    ''' other.
    ''' </summary>
    Public Class CalendarColumn
        Inherits DataGridViewColumn

        Public Sub New()
            MyBase.New(New CalendarCell())
        End Sub

        Public Overrides Property CellTemplate() As DataGridViewCell
            Get
                Return MyBase.CellTemplate
            End Get
            Set(ByVal value As DataGridViewCell)
                If value IsNot Nothing AndAlso Not value.[GetType]().IsAssignableFrom(GetType(CalendarCell)) Then
                    Throw New InvalidCastException("Must be a CalendarCell")
                End If
                MyBase.CellTemplate = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Text cell that holds DateTime values, shows them as short dates and edits them in a
    ''' CalendarEditingControl.
    ''' </summary>
    Public Class CalendarCell
        Inherits DataGridViewTextBoxCell

        Public Sub New()
            ' Use the short date format.
            Me.Style.Format = "d"
        End Sub

        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            ' Set the value of the editing control to the current cell value.
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            Dim ctl As CalendarEditingControl = CType(DataGridView.EditingControl, CalendarEditingControl)
            ' Use the default row value when Value property is null.
            Try
                ' A DBNull value from a bound table is not Nothing, so CDate throws and the Catch
                ' leaves the picker at its current value.
                If Me.Value Is Nothing Then
                    ctl.Value = CDate(Me.DefaultNewRowValue)
                Else
                    ctl.Value = CDate(Me.Value)
                End If
            Catch ex As Exception
            End Try
        End Sub

        Public Overrides ReadOnly Property EditType() As Type
            Get
                ' Return the type of the editing control that CalendarCell uses.
                Return GetType(CalendarEditingControl)
            End Get
        End Property

        Public Overrides ReadOnly Property ValueType() As Type
            Get
                ' Return the type of the value that CalendarCell contains.

                Return GetType(DateTime)
            End Get
        End Property

        Public Overrides ReadOnly Property DefaultNewRowValue() As Object
            Get
                ' Use the current date and time as the default value.
                Return DateTime.Now
            End Get
        End Property
    End Class

    ''' <summary>
    ''' DateTimePicker that the grid hosts while a CalendarCell is being edited. It hands its value
    ''' to the grid as short-date text and tells the grid when the user changes the date.
    ''' </summary>
    Public Class CalendarEditingControl
        Inherits DateTimePicker
        Implements IDataGridViewEditingControl

        ''' <summary>
        ''' Grid hosting this control, assigned by the grid through EditingControlDataGridView;
        ''' OnValueChanged reports changes to it.
        ''' </summary>
        Private dataGridViewControl As DataGridView
        Private valueIsChanged As Boolean = False
        Private rowIndexNum As Integer

        Public Sub New()
            Me.Format = DateTimePickerFormat.[Short]
        End Sub
        Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                ' The grid reads this text and parses it back into the cell's DateTime value.
                Return Value.ToShortDateString()
            End Get
            Set(ByVal value As Object)
                Try
                    Me.Value = DateTime.Parse(CStr(value))
                Catch
                    ' In the case of an exception, just use the default
                    ' value so we're not left with a null value.
                    Me.Value = DateTime.Now
                End Try
            End Set
        End Property
        Function GetEditingControlFormattedValue(ByVal context As _
                DataGridViewDataErrorContexts) As Object _
                Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            Return Value.ToShortDateString()
        End Function

        Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As _
                DataGridViewCellStyle) Implements _
                IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            ' Takes the cell's font and colours, so the calendar matches the cell it covers.
            Me.Font = dataGridViewCellStyle.Font
            Me.CalendarForeColor = dataGridViewCellStyle.ForeColor
            Me.CalendarMonthBackground = dataGridViewCellStyle.BackColor
        End Sub

        Property EditingControlRowIndex() As Integer Implements _
                IDataGridViewEditingControl.EditingControlRowIndex
            Get
                Return rowIndexNum
            End Get
            Set(ByVal value As Integer)
                rowIndexNum = value
            End Set
        End Property

        Function EditingControlWantsInputKey(ByVal key As Keys, ByVal _
                dataGridViewWantsInputKey As Boolean) As Boolean Implements _
                IDataGridViewEditingControl.EditingControlWantsInputKey
            ' Masking with KeyCode drops Shift, Ctrl and Alt, so Shift+Left is treated like Left.
            ' Navigation keys stay with the picker, letting it move between date parts. Any other
            ' key goes to the picker only when the grid does not want it; Tab, for example, stays
            ' with the grid when the grid claims it.
            Select Case key And Keys.KeyCode
                Case Keys.Left, Keys.Up, Keys.Down, Keys.Right, _
                        Keys.Home, Keys.[End], Keys.PageDown, Keys.PageUp
                    Return True
                Case Else
                    Return Not dataGridViewWantsInputKey
            End Select
        End Function

        Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements _
                IDataGridViewEditingControl.PrepareEditingControlForEdit
            ' No preparation needs to be done.
        End Sub

        ''' <summary>
        ''' The picker keeps its size when the date changes, so the grid does not need to move it.
        ''' </summary>
        ReadOnly Property RepositionEditingControlOnValueChange() As Boolean _
                Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                Return False
            End Get
        End Property

        Property EditingControlDataGridView() As DataGridView Implements _
                IDataGridViewEditingControl.EditingControlDataGridView
            Get
                Return dataGridViewControl
            End Get
            Set(ByVal value As DataGridView)
                dataGridViewControl = value
            End Set
        End Property

        Property EditingControlValueChanged() As Boolean Implements _
                IDataGridViewEditingControl.EditingControlValueChanged
            Get
                Return valueIsChanged
            End Get
            Set(ByVal value As Boolean)
                valueIsChanged = value
            End Set
        End Property

        ReadOnly Property EditingPanelCursor() As Cursor Implements _
                IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return MyBase.Cursor
            End Get
        End Property

        Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
            ' Notify the DataGridView that the contents of the cell
            ' have changed.
            valueIsChanged = True
            ' Without this call the grid would not treat the cell as edited and might not commit
            ' the picked date.
            Me.EditingControlDataGridView.NotifyCurrentCellDirty(True)
            MyBase.OnValueChanged(eventargs)
        End Sub
    End Class
End Class
