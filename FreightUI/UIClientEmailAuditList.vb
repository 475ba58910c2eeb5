''' <summary>
''' Lists client email audit records for a date range and client, and lets the user view a record's
''' history, edit it or resolve it. On load the client combo is filled and then the list. Each date
''' preset in cboDate sets dtpfrom and dtpto and clicks btnAllReports, which refills the list and
''' reloads the clients. Choosing a row, by click or by Up/Down key, copies that record's fields
''' into form-level fields, which the edit and close buttons then use. Boss and Accounting users and
''' MD or GM see every row; other users see only rows whose user belongs to their department.
''' </summary>
Public Class UIClientEmailAuditList
    Inherits System.Windows.Forms.Form
    Dim auser As New LansaVex.User(myuserid, "", "", "", "", New LansaVex.employee(myEmployeeID))
    ''' <summary>
    ''' Client filter for the audit queries; set from cboProject and reset to 0 by loadProjects.
    ''' </summary>
    Dim ClientID As Integer
    Dim ClName As String
    ''' <summary>
    ''' This field and the ones after it hold the values of the last selected row;
    ''' GetLVEmployeeObjects fills them, and tsEdit, tsClose and IssueHistory read them.
    ''' </summary>
    Dim issDate As Date
    Dim issType, prty As String
    Dim issueID As Integer
    Dim clBy As String
    Dim persnl As Boolean = False
    Dim Ref As String = ""

    Private Sub UIIssuesList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadProjects()
        fill_ListviewAll()
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then fires btnAllReports, so the list reloads for the new
    ''' range; text that matches no preset changes nothing, and errors are swallowed.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date

                btnAllReports.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                Dim aCurrentMonthNum, aMonthNumDays As Integer
                Dim mtdatef, mtdatet As Date
                aCurrentMonthNum = 1
                aMonthNumDays = DateTime.DaysInMonth(Now.Year, Now.Month)

                ' The range runs from day 1 to the last day of the month; DaysInMonth gives 28 to
                ' 31, so in February of a leap year it ends on the 29th.
                mtdatef = New Date(Now.Year, Now.Month, 1)
                mtdatet = New Date(Now.Year, Now.Month, aMonthNumDays)

                dtpfrom.Value = mtdatef
                dtpto.Value = mtdatet

                btnAllReports.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                Dim aCurrentMonthNum, aMonthNumDays As Integer
                Dim mtdatef, mtdatet As Date
                aCurrentMonthNum = 1
                aMonthNumDays = DateTime.DaysInMonth(Now.Year, Now.Month)

                mtdatef = New Date(Now.Year, Now.Month, 1)
                mtdatet = Date.Today

                dtpfrom.Value = mtdatef
                dtpto.Value = mtdatet

                btnAllReports.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so subtracting it from midnight lands on the last
                ' instant of the previous day; fill_ListviewAll takes .Date, so the query gets
                ' yesterday's date.
                Dim aSpan As New TimeSpan(1)
                Dim aDateTime As Date = Now.Date
                Dim aYesterday As Date = aDateTime.Subtract(aSpan)

                dtpfrom.Value = aYesterday
                dtpto.Value = aYesterday

                btnAllReports.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                Dim aLastMonth, aThisYear, aMonthNumDays As Integer
                Dim mtdatef, mtdatet As Date
                ' AddMonths(-1) handles the year change: run in January, it gives December of the
                ' previous year, and the range is 1 to 31 December.
                Dim aLastMonthDate As Date = Now.AddMonths(-1)
                aThisYear = 1
                aLastMonth = aLastMonthDate.Month
                ' aThisYear holds 1 and serves as the day number here, so the range starts on the
                ' 1st of last month.
                mtdatef = New Date(aLastMonthDate.Year, aLastMonth, aThisYear)
                aMonthNumDays = DateTime.DaysInMonth(aLastMonthDate.Year, aLastMonth)
                mtdatet = New Date(aLastMonthDate.Year, aLastMonth, aMonthNumDays)

                dtpfrom.Value = mtdatef
                dtpto.Value = mtdatet

                btnAllReports.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                Dim mtdatef, mtdatet As Date

                mtdatef = New Date(Now.Year, 1, 1)
                mtdatet = New Date(Now.Year, 12, 31)
                dtpfrom.Value = mtdatef
                dtpto.Value = mtdatet

                btnAllReports.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                Dim mtdatef, mtdatet As Date

                mtdatef = New Date(Now.Year - 1, 1, 1)
                mtdatet = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = mtdatef
                dtpto.Value = mtdatet

                btnAllReports.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                Dim mtdatef, mtdatet As Date

                mtdatef = New Date(Now.Year, 1, 1)
                mtdatet = Date.Today
                dtpfrom.Value = mtdatef
                dtpto.Value = mtdatet

                btnAllReports.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                Dim mtdatef, mtdatet As Date

                mtdatef = New Date(Now.Year - 1, 1, 1)
                ' The range ends on today's day and month one year back; if today is 29 February,
                ' AddYears gives 28 February.
                mtdatet = Date.Today.AddYears(-1)
                dtpfrom.Value = mtdatef
                dtpto.Value = mtdatet

                btnAllReports.PerformClick()

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub fill_Listview()
        Try

            Dim Myissues As Object = Nothing
            Dim aIssue As New LansaVex.clientemailaudit(0, Nothing, "", Nothing, Nothing, New LansaVex.client(ClientID))
            lvAudits.Items.Clear()

            Cursor.Current = Cursors.WaitCursor

            Dim fls As ArrayList = aIssue.SelectClientMailAudits()

            If UserGroup = "Boss" Or MD = True Or GM = True Or UserGroup = "Accounting" Then

                Myissues = From pkg As LansaVex.clientemailaudit In fls.Cast(Of Object)()

            Else

                Myissues = From pkg As LansaVex.clientemailaudit In fls.Cast(Of Object)() Where pkg.User.Employee.Dept.deptid = myDeptId


            End If

            lvAudits.SetObjects(Myissues)

            Cursor.Current = Cursors.Default
        Catch ex As System.Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the open audits for ClientID between the two picker dates (time parts dropped). It
    ''' applies the group-based filter, binds the result and shows the row count in lblCount.
    ''' </summary>
    Private Sub fill_ListviewAll()
        Try

            Dim Myissues As Object = Nothing
            Dim aIssue As New LansaVex.clientemailaudit(0, Nothing, "", Nothing, Nothing, New LansaVex.client(ClientID))
            Cursor.Current = Cursors.WaitCursor

            Dim fls As ArrayList = aIssue.SelectOpenClientMailAudits(dtpfrom.Value.Date, dtpto.Value.Date)


            ' Or evaluates every operand; any one being true gives the full list, otherwise rows
            ' are kept only where the audit user's department equals myDeptId.
            If UserGroup = "Boss" Or MD = True Or GM = True Or UserGroup = "Accounting" Then
                Try
                    Myissues = From pkg As LansaVex.clientemailaudit In fls.Cast(Of Object)()
                Catch ex As Exception

                End Try
            Else

                Myissues = From pkg As LansaVex.clientemailaudit In fls.Cast(Of Object)() Where pkg.User.Employee.Dept.deptid = myDeptId

            End If
            ' The LINQ query is deferred, so the filter runs while the rows are bound here; a
            ' failure while filtering lands in the outer Catch, not in the inner one above.
            lvAudits.SetObjects(Myissues)

            lblCount.Text = lvAudits.Items.Count

            Cursor.Current = Cursors.Default
        Catch ex As System.Exception
            Cursor.Current = Cursors.Default
            ' On failure the list is emptied and lblCount shows the error text in place of a
            ' count.
            lvAudits.ClearObjects()
            lblCount.Text = ex.Message

        End Try
    End Sub

    ''' <summary>
    ''' Fills lvAudits row by row with the current employee's audits and builds the columns by hand
    ''' rather than binding objects. The columns are client, audit date, opened by, details, type,
    ''' priority, days, closed date and closed by.
    ''' </summary>
    Private Sub FillPersonalListview()
        Try

            Dim aIssue As New LansaVex.clientemailaudit(0, Nothing, "", Nothing, Nothing, Nothing, Nothing, New LansaVex.employee(myEmployeeID))
            lvAudits.Items.Clear()
            Cursor.Current = Cursors.WaitCursor
            Dim fls As ArrayList = aIssue.SelectPersonalIssues

            For Each itm As LansaVex.clientemailaudit In fls
                Dim lvi As New ListViewItem(itm.Client.name)

                Dim DaysPast As New TimeSpan

                With lvi.SubItems
                    .Add(itm.MailAuditDate)
                    .Add(itm.OpenedBy.Fullname)
                    .Add(itm.Details)
                    .Add(itm.IssueType.name)
                    .Add(itm.Priority.name)

                    ' A ClosedDate of 2000-01-01 marks an audit still open, and the same test
                    ' chooses the value for the last three columns.
                    If itm.ClosedDate = "2000-01-01" Then
                        ' For an open audit the age runs to now, for a closed one to ClosedDate;
                        ' CInt rounds the days to the nearest whole number, with halves going to
                        ' the even number, so 2.6 shows 3 and 2.5 shows 2.
                        DaysPast = Now - itm.MailAuditDate
                        .Add(CInt(DaysPast.TotalDays))
                    Else
                        DaysPast = itm.ClosedDate - itm.MailAuditDate
                        .Add(CInt(DaysPast.TotalDays))
                    End If
                    If itm.ClosedDate = "2000-01-01" Then
                        .Add("Open")
                    Else
                        .Add(itm.ClosedDate)

                    End If

                    If itm.ClosedDate = "2000-01-01" Then
                        .Add("Open")
                    Else
                        .Add(itm.ClosedBy.Fullname)
                    End If

                End With

                ' The record is kept in Tag so the row can be traced back to its audit.
                lvi.Tag = itm
                lvAudits.Items.Add(lvi)
            Next

            Cursor.Current = Cursors.Default
        Catch ex As System.Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub cboProject_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProject.SelectedIndexChanged
        Try
            ' Casting the selected item to a client supplies the filter; if the item is not a
            ' client, the cast throws and the list is left unchanged.
            ClientID = CType(cboProject.SelectedItem, LansaVex.client).clientid
            fill_ListviewAll()
        Catch ex As System.Exception

        End Try
    End Sub

    Private Sub loadProjects()
        Try

            ' The client filter is cleared before the combo is refilled, so the next query covers
            ' client 0 unless a new selection sets it again.
            ClientID = 0

            Dim sb As New loadsticombos

            sb.loadclientNames(cboProject)

        Catch ex As System.Exception

        End Try
    End Sub

    Private Sub lvAudits_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvAudits.KeyUp
        ' Arrow keys rerun the click logic so the detail fields follow keyboard navigation.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvAudits_Click(sender, e)
        End If
    End Sub

    Private Sub tsEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsEdit.Click
        Try
            ' Opens the editor modally with the selected row's values; with no row chosen yet, the
            ' fields still hold their defaults.
            Dim aform As New UIClientEmailAudit(ClName, prty, issType, issDate, txtdetails.Text, issueID, Ref)
            aform.ShowDialog()
        Catch ex As System.Exception

        End Try
    End Sub

    Private Sub tsClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsClose.Click
        Try
            ' The audit is built with the selected issueID, the current employee as closer and
            ' today's date.
            Dim aissue As New LansaVex.clientemailaudit(issueID, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, New LansaVex.employee(myEmployeeID), Now.Date)

            ' Only after a successful resolve are the buttons disabled (no row is selected any
            ' more) and the list reloaded.
            If aissue.ResolveIssue = True Then
                tsClose.Enabled = False
                tsEdit.Enabled = False
                fill_ListviewAll()
            End If
        Catch ex As System.Exception

        End Try
    End Sub

    Private Sub tsNewIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsNewIssue.Click
        UIClientEmailAudit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Refills on every activation, so changes made in the dialogs show up when focus comes back.
    ''' </summary>
    Private Sub UIIssuesList_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Try
            fill_ListviewAll()
        Catch ex As System.Exception

        End Try
    End Sub

    Private Sub btnAllReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllReports.Click
        ' The list is filled before loadProjects resets ClientID, so this fill still uses the
        ' client chosen earlier.
        fill_ListviewAll()

        loadProjects()

    End Sub

    Private Sub tsPersonalIssues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsPersonalIssues.Click
        FillPersonalListview()
    End Sub

    Private Sub IssueHistory()
        ' Loads the history rows of the audit whose ID was stored by the last row selection.
        Dim Histissue As New LansaVex.clientemailaudit(issueID)
        Dim fls As ArrayList = Histissue.SelectClientMailAuditsHistory
        lvIssueHistory.SetObjects(fls)

    End Sub

    Private Sub tsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsReport.Click
        Try

            UIClientEmailAuditRpt.Show()
        Catch ex As System.Exception

        End Try
    End Sub

    Private Async Sub lvAudits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvAudits.Click
        Try
            ' The returned string is not used; awaiting it only sequences the update of the
            ' selection details.
            Dim strNames = Await GetLVEmployeeObjects()

        Catch ex As System.Exception

        End Try

    End Sub

    Private Async Function GetLVEmployeeObjects() As Task(Of String)
        ' The short await returns to the message loop before SelectedObjects is read; the
        ' continuation resumes on the UI thread, so the controls can be updated.
        Await Task.Delay(10)

        ' With several rows selected, each pass overwrites the fields, so the last selected object
        ' wins.
        For Each aiss As LansaVex.clientemailaudit In lvAudits.SelectedObjects()

            With aiss
                ClName = .Client.name
                issDate = .MailAuditDate
                txtdetails.Text = .Details
                issType = .IssueType.name
                prty = .Priority.name
                issueID = .MailAuditID
                Ref = .Reference
            End With

            ' The history detail box is cleared because it belonged to the previously chosen
            ' audit.
            Me.txtHistoryDetails.Text = ""

            tsEdit.Enabled = True
            IssueHistory()

            tsClose.Enabled = True

        Next

        Return "OK"

    End Function

    Private Async Sub lvIssueHistory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvIssueHistory.Click
        Dim strNames = Await GetLvHistoryItems()
    End Sub

    Private Async Function GetLvHistoryItems() As Task(Of String)
        ' Same brief yield as in GetLVEmployeeObjects; with several history rows selected, the
        ' details of the last one remain shown.
        Await Task.Delay(10)

        For Each aiss As LansaVex.clientemailaudit In lvIssueHistory.SelectedObjects()

            With aiss

                Me.txtHistoryDetails.Text = aiss.Details

            End With
        Next
        Return "OK"

    End Function

End Class
