' Lists project issues in a ListView, lets the user pick one to see its history, edit it while it
' is open or resolve it, and opens dialogs for new or edited issues. Both fill routines turn Issue
' objects into rows with a fixed column order. lvResults_Click reads those columns back by index
' into the form's fields, and tsEdit_Click, tsClose_Click and IssueHistory then use those fields.
' prjID is set from the project combo or reset to 0, and it feeds the query in fill_Listview.
' Every activation of the form reruns that query, so returning from a dialog refreshes the list.
Imports LansaVex
Public Class UIIssuesList
    Dim auser As New User(myuserid, "", "", "", "", New employee(myEmployeeID))

    ''' <summary>
    ''' Set by the project combo and read when fill_Listview builds its query.
    ''' </summary>
    Dim prjID As Integer
    ''' <summary>
    ''' prjName through clBy, along with persnl, hold the last clicked row as lvResults_Click copied
    ''' it from the column text.
    ''' </summary>
    Dim prjName As String
    Dim issDate As Date
    Dim issType As String
    Dim prty As String
    Dim issueID As Integer
    Dim clBy As String

    Dim persnl As Boolean = False
    ''' <summary>
    ''' Holds the message of the last fill failure. It is cleared after a successful fill, so a
    ''' later repeat of the same error is shown again.
    ''' </summary>
    Dim lastFillError As String = ""

    Private Sub UIIssuesList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadProjects()
        fill_Listview()
    End Sub
    ''' <summary>
    ''' Loads every issue for the norrarix built from prjID, then narrows the list by role. Boss,
    ''' Accounting, MD or GM see everything, and anyone else sees only issues opened by someone in
    ''' myDeptId.
    ''' </summary>
    Private Sub fill_Listview()
        Try
            Dim IIsssues As Object = Nothing
            Dim allIssues As ArrayList
            Dim iss As New Issue(0, Nothing, "", Nothing, Nothing, New norrarix(prjID))
            lvResults.Items.Clear()
            Cursor.Current = Cursors.WaitCursor
            allIssues = iss.SelectALLProjectIssues
            If UserGroup = "Boss" Or MD = True Or GM = True Or UserGroup = "Accounting" Then
                IIsssues = From anIssue As Issue In allIssues Select anIssue
            Else IIsssues = From anIssue As Issue In allIssues Where anIssue.OpenedBy.Dept.deptid = myDeptId Select anIssue
            End If

            For Each BkIss As Issue In IIsssues
                ' The column order here must match the SubItems indexes read in lvResults_Click,
                ' where 8 is the closer or Open, 9 is Issueid and 10 is Personal.
                Dim lv As New ListViewItem(BkIss.norrarix.housecombo)
                Dim tm As New TimeSpan
                With lv.SubItems
                    .Add(BkIss.Issuedate)
                    .Add(BkIss.OpenedBy.Fullname)
                    .Add(BkIss.Details)
                    .Add(BkIss.IssueType.name)
                    .Add(BkIss.Priority.name)
                    ' The ClosedDate value compared here marks an issue as still open. Open issues
                    ' count days up to now, and closed ones count up to ClosedDate. CInt rounds to
                    ' the nearest whole day, so 3.6 days shows as 4 and an exact 2.5 shows as 2.
                    If BkIss.ClosedDate = "2000-01-01" Then
                        tm = Now - BkIss.Issuedate
                        .Add(CInt(tm.TotalDays))
                    Else
                        tm = BkIss.ClosedDate - BkIss.Issuedate
                        .Add(CInt(tm.TotalDays))
                    End If
                    If BkIss.ClosedDate = "2000-01-01" Then
                        .Add("Open")
                    Else .Add(BkIss.ClosedDate)
                    End If
                    If BkIss.ClosedDate = "2000-01-01" Then
                        .Add("Open")
                    Else .Add(BkIss.ClosedBy.Fullname)
                    End If
                    .Add(BkIss.Issueid)
                    .Add(BkIss.Personal)
                End With
                ' The Issue object is kept in Tag, but the click handler reads the column text
                ' instead.
                lv.Tag = (BkIss)
                lvResults.Items.Add(lv)
            Next
            Cursor.Current = Cursors.Default
            lastFillError = ""
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' Activated reloads the list after the message box closes, so the same error is shown once.
            If ex.Message <> lastFillError Then
                lastFillError = ex.Message
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Issues")
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Uses the same row layout as fill_Listview, but asks for issues tied to the current employee
    ''' and applies no role filter. The next Activated event replaces these rows with the full list.
    ''' </summary>
    Private Sub FillPersonalListview()
        Try
            Dim IIsssues As ArrayList
            Dim iss As New Issue(0, Nothing, "", Nothing, Nothing, Nothing, Nothing, New employee(myEmployeeID))
            lvResults.Items.Clear()
            Cursor.Current = Cursors.WaitCursor
            IIsssues = iss.SelectPersonalIssues
            For Each BkIss As Issue In IIsssues
                Dim lv As New ListViewItem(BkIss.norrarix.housecombo)
                Dim tm As New TimeSpan
                With lv.SubItems
                    .Add(BkIss.Issuedate)
                    .Add(BkIss.OpenedBy.Fullname)
                    .Add(BkIss.Details)
                    .Add(BkIss.IssueType.name)
                    .Add(BkIss.Priority.name)
                    If BkIss.ClosedDate = "2000-01-01" Then
                        tm = Now - BkIss.Issuedate
                        .Add(CInt(tm.TotalDays))
                    Else
                        tm = BkIss.ClosedDate - BkIss.Issuedate
                        .Add(CInt(tm.TotalDays))
                    End If
                    If BkIss.ClosedDate = "2000-01-01" Then
                        .Add("Open")
                    Else .Add(BkIss.ClosedDate)
                    End If
                    If BkIss.ClosedDate = "2000-01-01" Then
                        .Add("Open")
                    Else .Add(BkIss.ClosedBy.Fullname)
                    End If
                    .Add(BkIss.Issueid)
                    .Add(BkIss.Personal)
                End With
                lv.Tag = (BkIss)
                lvResults.Items.Add(lv)
            Next
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Issues")
        End Try

    End Sub
    Private Sub cboProject_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProject.SelectedIndexChanged
        Try
            ' A selected item that is not an norrarix throws here and leaves prjID unchanged.
            prjID = CType(cboProject.SelectedItem, norrarix).norrarixid
            fill_Listview()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadProjects()
        Try
            Dim ilc As New loadsticombos
            ilc.loadEmployeeProjects(cboProject, myEmployeeID)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Try
            ' With nothing selected, SelectedItems(0) throws, and the empty Catch keeps the
            ' previous row's values and button states.
            With lvResults.SelectedItems(0)
                prjName = .Text
                issDate = .SubItems(1).Text
                txtdetails.Text = .SubItems(3).Text
                issType = .SubItems(4).Text
                prty = .SubItems(5).Text
                issueID = .SubItems(9).Text
                clBy = .SubItems(8).Text
                ' The column 10 text is converted to Boolean here, so it must read as True or
                ' False.
                persnl = .SubItems(10).Text
            End With
            txtHistoryDetails.Text = ""
            tsEdit.Enabled = True
            IssueHistory()
            tsClose.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvResults.KeyUp
        ' Arrow keys move the selection without a click, so the same handler reloads the fields
        ' and the history.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub
    Private Sub tsEdit_Click(sender As Object, e As EventArgs) Handles tsEdit.Click
        Try
            ' Before any row is clicked, clBy is Nothing, so ToUpper throws and the empty Catch
            ' makes the button do nothing. Only rows whose closer column reads Open, in any letter
            ' case, open the edit dialog.
            If clBy.ToUpper = "Open".ToUpper Then
                Dim uiss As New UIIssues(prjName, prty, issType, issDate, txtdetails.Text, issueID, persnl)
                uiss.ShowDialog()
            Else
                MsgBox("Closed", MsgBoxStyle.OkOnly, "Issue Closed")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsClose_Click(sender As Object, e As EventArgs) Handles tsClose.Click
        Try
            If clBy.ToUpper <> "Open".ToUpper Then
                MsgBox("Closed", MsgBoxStyle.OkOnly, "Issue Closed")
                Exit Sub
            End If
            ' Builds an Issue that carries only the id, the resolving employee and today's date.
            ' The buttons are disabled only when ResolveIssue reports success.
            Dim iss As New Issue(issueID, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing,
                                 New employee(myEmployeeID), Now.Date)
            If iss.ResolveIssue() Then
                tsClose.Enabled = False
                tsEdit.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Issue Close")
        End Try
    End Sub

    Private Sub tsNewIssue_Click(sender As Object, e As EventArgs) Handles tsNewIssue.Click
        ' Shows the form's default instance rather than a new one.
        UIIssues.ShowDialog()
    End Sub

    Private Sub UIIssuesList_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Try
            fill_Listview()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnAllReports_Click(sender As Object, e As EventArgs) Handles btnAllReports.Click
        ' Resetting prjID to 0 makes the next query use a norrarix of id 0 instead of the chosen
        ' project.
        prjID = 0
        fill_Listview()
    End Sub

    Private Sub tsPersonalIssues_Click(sender As Object, e As EventArgs) Handles tsPersonalIssues.Click
        FillPersonalListview()
    End Sub
    Private Sub IssueHistory()
        ' The rows are Issue objects, which GetLvHistoryItems reads back from SelectedObjects.
        Dim ih As New Issue(issueID)
        Dim ihArray As ArrayList = ih.SelectALLIssueHistory()
        lvIssueHistory.SetObjects(ihArray)
    End Sub
    Private Async Sub lvIssueHistory_Click(sender As Object, e As EventArgs) Handles lvIssueHistory.Click
        Await GetLvHistoryItems()
    End Sub

    Private Async Function GetLvHistoryItems() As Task(Of String)
        ' The brief await lets the click finish on the message loop before SelectedObjects is
        ' read. With several rows selected, the last one's Details is what stays in the box.
        Await Threading.Tasks.Task.Delay(10)
        For Each selIss As Issue In lvIssueHistory.SelectedObjects
            With selIss
                txtHistoryDetails.Text = .Details
            End With
        Next
        Return "OK"
    End Function

End Class
