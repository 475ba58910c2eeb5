' Tests the job team, project task, pending task report and issue setup forms against the test
' database, seeding each job with SQL and driving the forms through reflection. Job builds a
' client, master bill, house bill, employee and role, and optionally the team row that joins them.
' Every name carries a stamp from Unique, so the forms' lists can be searched for it. Pick and
' Quietly stand in for user input: Pick selects a combo entry and can raise the commit event,
' while Quietly fails on any message box. Because tests change ModMain's public shared fields,
' each instance snapshots them when it is built and Dispose writes them back.
Imports System.Reflection
' Jobs (house bills of lading): a team is formed, the job is given tasks that the team members
' carry, the task report lists them, and the issue types and priorities that issues are filed
' under are set up.
Public Class JobTaskTests
    Implements IDisposable

    ' The program's globals (user, rights) as they were before the test, put back after it.
    Private ReadOnly saved As Dictionary(Of FieldInfo, Object) = GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain").GetFields(BindingFlags.Public Or BindingFlags.Static).
        Where(Function(x) Not x.IsInitOnly AndAlso Not x.IsLiteral).ToDictionary(Function(x) x, Function(x) x.GetValue(Nothing))

    ''' <summary>
    ''' xUnit makes a fresh instance for each test and disposes it afterwards, so the snapshot taken
    ''' by the field initializer is restored after every test; ReadOnly and Const fields are left
    ''' out because they cannot be set.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each kv In saved
            kv.Key.SetValue(Nothing, kv.Value)
        Next
    End Sub

    ''' <summary>
    ''' &amp; binds more loosely than \ and Mod, so the prefix is followed by milliseconds modulo
    ''' 10,000,000; e.g. prefix "" and 63700000000012 ms give "12".
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    ''' <summary>
    ''' DoEvents then runs the messages the action queued, so later reads see the updated form.
    ''' </summary>
    Private Shared Sub Quietly(action As Action)
        Assert.Empty(Answering(action))
        Application.DoEvents()
    End Sub

    Private Shared Sub Pick(f As Form, combo As String, text As String, Optional commit As Boolean = False)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo & ": " & String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so handlers tied
        ' to that event run only when commit is True.
        If commit Then GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Texts(f As Form, list As String) As String()
        ' Each row becomes its first four cells joined by " | "; a row with fewer cells yields
        ' fewer parts.
        Return Ctl(Of ListView)(f, list).Items.Cast(Of ListViewItem).Select(Function(i) String.Join(" | ", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Take(4).Select(Function(s) s.Text))).ToArray()
    End Function

    ' A client's job with a staff member on its team as clearing agent; gives the job id.
    Private Shared Function Job(tag As String, Optional withTeam As Boolean = True) As Integer
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "GUINNESS " & tag)
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA) VALUES (@p0, '2026-12-01')", "MBL" & tag)
        ' The house bill links the master bill and the client.
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading, JobDescription) VALUES (@p0, @p1, @p2, 'MALT')", master, client, "HBL" & tag)
        Dim employee As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'OWUSU')", "ESI" & tag)
        Dim role As Integer = TestData.Insert("INSERT INTO roles (rolename) VALUES (@p0)", "CLEARING AGENT " & tag)
        ' Without the team row the job starts with no members.
        If withTeam Then TestData.Insert("INSERT INTO teammembers (norrarixid, employeeid, roleID) VALUES (@p0, @p1, @p2)", house, employee, role)
        ' The house bill's id is the job id that the forms take.
        Return house
    End Function

    <Fact>
    Public Sub UINorrarixTeamMembers_PutsAStaffMemberOnAJobsTeam()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        ' No team row is seeded, so any member listed afterwards was added by the form.
        Dim house As Integer = Job(tag, withTeam:=False)
        ' Dispose puts back the group this test sets.
        GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain").GetField("UserGroup").SetValue(Nothing, "Admin")
        ' A job whose id holds this job's digits is not the one shown.
        TestData.Insert("INSERT INTO norrarix (norrarixid, oceanmasterid, clientid, HouseBillOfLading) SELECT @p0, oceanmasterid, clientid, 'OTHER' FROM norrarix WHERE norrarixid = @p1", CInt(house & "1"), house)
        Using f As New FreightUI.UINorrarixTeamMembers(house)
            Quietly(Sub() f.Show())
            ' The form opened for the job shows the job's own house bill, not the copy's.
            Assert.Equal("HBL" & tag, Ctl(Of Control)(f, "lblJobNumber").Text)
            Click(f, "btnAdd")
            ' Employees are offered as last name, first name.
            Pick(f, "cboEmployee", "OWUSU, ESI" & tag)
            Pick(f, "cboRole", "CLEARING AGENT " & tag)
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' There is exactly one row: the new member with the role, the name trimmed.
            Assert.Equal({"OWUSU, ESI" & tag & " | CLEARING AGENT " & tag}, Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem).Select(Function(i) i.Text.Trim & " | " & i.SubItems(1).Text))
        End Using
        ' Reading back through the employee class confirms that this job's team now holds the one
        ' member.
        Assert.Equal({"ESI" & tag}, New employee().selectNorrarixemployees(house).Cast(Of employee).Select(Function(e) e.Name))
    End Sub

    <Fact>
    Public Sub UIProjectTask_GivesAJobATaskCarriedByATeamMember()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        ' This job has ESI plus the tag on its team, so the task form can offer that employee.
        Dim house As Integer = Job(tag)
        TestData.Insert("INSERT INTO tasks (taskname) VALUES (@p0)", "CUSTOMS ENTRY " & tag)
        Using f As New FreightUI.UIProjectTask(house, "HBL" & tag)
            Quietly(Sub() f.Show())
            Pick(f, "cboTask", "CUSTOMS ENTRY " & tag)
            ' The pick is committed so the form's commit handler runs as it would for a user's
            ' pick.
            Pick(f, "cboTeammemberPnl", "ESI" & tag, commit:=True)
            Ctl(Of Control)(f, "txtDuration1").Text = "3"
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblsaveresults").Text)
            Dim list As ListView = Ctl(Of ListView)(f, "lvresults")
            Dim task As ListViewItem = Assert.Single(list.Items.Cast(Of ListViewItem))
            ' The row text is the task name, SubItems(4) is the duration and SubItems(10) is the
            ' house bill.
            Assert.Equal({"CUSTOMS ENTRY " & tag, "3", "HBL" & tag}, {task.Text, task.SubItems(4).Text, task.SubItems(10).Text})
            task.Selected = True
            ' OnClick is protected, so it is reached through Control by reflection to load the
            ' clicked task's team.
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(list, {EventArgs.Empty})
            ' Only the first cell of each team row is compared.
            Assert.Equal({"ESI" & tag & " | "}, Texts(f, "lvTaskTeam").Select(Function(s) s.Split("|"c)(0).Trim & " | "))
        End Using
    End Sub

    <Fact>
    Public Sub UIPendingProjectTasks_ReportsPendingTasksAndAChosenJobsTasks()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim house As Integer = Job(tag)
        ' A task starting and ending today; the next step copies the job's team onto it.
        Dim task As Integer = TestData.Insert("INSERT INTO projecttasks (Norrarixid, taskname, taskStart, taskEnd) VALUES (@p0, @p1, CURDATE(), CURDATE())", house, "DUTY PAYMENT " & tag)
        TestData.Insert("INSERT INTO projecttaskteams (projecttaskid, employeeid) SELECT @p0, employeeid FROM teammembers WHERE norrarixid = @p1", task, house)
        ' A second task starts tomorrow and is 100% complete; the report's first reading must not
        ' show it.
        TestData.Insert("INSERT INTO projecttasks (Norrarixid, taskname, taskStart, percentComplete) VALUES (@p0, @p1, CURDATE() + INTERVAL 1 DAY, 100)", house, "BOOKING " & tag)
        Using f As New FreightUI.UIPendingProjectTasks
            Quietly(Sub() f.Show())
            ' Reads the form's private report data set on each call and keeps only this job's
            ' rows, as task | employee | client.
            Dim tasks As Func(Of String()) = Function() CType(f.GetType().GetProperty("DsReports", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), DataSet).Tables("dtProjectTasks").Rows.Cast(Of DataRow).
                Where(Function(r) r("Housebilloflading") = "HBL" & tag).Select(Function(r) CStr(r("taskName") & " | " & r("employeeName") & " | " & r("clientName"))).ToArray()
            Assert.Equal({"DUTY PAYMENT " & tag & " | ESI" & tag & " | GUINNESS " & tag}, tasks())
            ' Picking the client, without commit, fills the job list.
            Pick(f, "cboCustomers", "GUINNESS " & tag)
            Dim jobs As ListView = Ctl(Of ListView)(f, "lvProjects")
            Assert.Equal("HBL" & tag, Assert.Single(jobs.Items.Cast(Of ListViewItem)).Text)
            jobs.Items(0).Selected = True
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(jobs, {EventArgs.Empty})
            ' After the job is clicked, the data set holds both of its tasks in this order.
            Assert.Equal({"DUTY PAYMENT " & tag, "BOOKING " & tag}, tasks().Select(Function(s) s.Split("|"c)(0).Trim))
        End Using
    End Sub

    <Fact>
    Public Sub UIIssueTypeAndUIPriority_SetUpTheListsThatIssuesOffer()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Using f As New FreightUI.UIIssueType
            Quietly(Sub() f.Show())
            ' As on the other forms, Add is clicked before typing and again to save.
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtissuetype").Text = "Customs " & tag
            Quietly(Sub() Click(f, "btnAdd"))
            ' Names are compared upper-cased, so the check does not depend on how the list cases
            ' them.
            Assert.Contains("CUSTOMS " & tag, Texts(f, "lvResults").Select(Function(s) s.Split("|"c)(0).Trim.ToUpper))
        End Using
        Using f As New FreightUI.UIPriority
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtPriority").Text = "Urgent " & tag
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Contains("URGENT " & tag, Texts(f, "lvResults").Select(Function(s) s.Split("|"c)(0).Trim.ToUpper))
        End Using
        Using f As New FreightUI.UIIssues
            Quietly(Sub() f.Show())
            ' Pick fails unless the new type and priority are offered on the issue form.
            Pick(f, "cboIssueType", "Customs " & tag)
            Pick(f, "cboPriority", "Urgent " & tag)
        End Using
    End Sub
End Class
