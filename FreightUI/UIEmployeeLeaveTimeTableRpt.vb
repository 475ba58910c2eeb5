' Builds an HR leave reporting form that fills dataset tables from MySQL stored procedures and
' refreshes the report viewers on its pages. Each loader clears its table, connects through mycon,
' points the shared adapter's SelectCommand at a new stored-procedure command and fills the table.
' Small helpers write one-row date-range tables. Load first computes the this-week and next-week
' range fields, because the on-leave and going-on-leave queries read them, and then runs every
' loader once. After that, combo choices set the picker ranges and click btnOK or btnGoing in
' code, so those two button handlers are the reload paths for the main and going-on-leave pages.
Imports MySql.Data.MySqlClient
Imports LansaVex

''' <summary>
''' Seven-page leave report form. All queries go through mycon and one shared adapter and run on the
''' UI thread; failures are caught, and most are dropped.
''' </summary>
Public Class UIEmployeeLeaveTimeTableRpt
    ''' <summary>
    ''' One connection helper serves every loader; each loader calls connect again before building
    ''' its command and then takes the connection from _cn.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Sunday-to-Friday range of the week in which the form was loaded. Only ThisWeekDate sets it,
    ''' and only Load calls ThisWeekDate, so later reloads through KryptonLinkLabel1 and
    ''' cboExcuseType keep this range even after the day changes.
    ''' </summary>
    Private dateLeave As Date
    Private dateLeaveEnd As Date
    ''' <summary>
    ''' Monday-to-Sunday range of the following week, also fixed at load; loadEmployeesGoingOnLeave
    ''' reads it.
    ''' </summary>
    Private dateNextLeave As Date
    Private dateNextLeaveEnd As Date
    Private Sub UIEmployeeLeaveTimeTableRpt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting Text in code does not raise SelectionChangeCommitted, so this first load uses
        ' the pickers' designer values rather than this month's range.
        cboDate1.Text = "This month"
        ' Both range fields must be set before LeaveEmployees, whose queries read them.
        ThisWeekDate()
        NextWeekDate()
        LeaveEmployees()
        loadTimeTable()
        Dates()
        ' The leave-taken year comes from its own picker here, while the leave-not-taken year
        ' follows the end of the main range.
        loadLeaveTaken(dtpLeaveTakenYear.Value.Year)
        loadLeaveNotTaken(dtpDateTo.Value.Year)
        LoadHREmployeeLeaveExcuseHR()
        loadEMPLOYEES()
        ' ReportViewer5 is refreshed inside LeaveEmployees and ReportViewer7 only by btnGoing, so
        ' neither appears in this list.
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
        ReportViewer3.RefreshReport()
        ReportViewer4.RefreshReport()
        ReportViewer6.RefreshReport()

    End Sub

    ''' <summary>
    ''' These strings reach loadEmployeesOnLeaveByType unchanged as the pType parameter, through
    ''' cboExcuseType.Text.
    ''' </summary>
    Private Sub LoadHREmployeeLeaveExcuseHR()
        cboExcuseType.Items.Clear()
        cboExcuseType.Items.Add("PAID ANNUAL LEAVE")
        cboExcuseType.Items.Add("CASUAL LEAVE")
        cboExcuseType.Items.Add("MATERNITY LEAVE")
        cboExcuseType.Items.Add("PATERNITY LEAVE")
        cboExcuseType.Items.Add("SICK LEAVE")
        cboExcuseType.Items.Add("OFFICIAL ASSIGNMENT")
        cboExcuseType.Items.Add("SUSPENSION")
    End Sub
    Private Sub ThisWeekDate()
        ' DayOfWeek counts Sunday as 0, so subtracting it lands on this week's Sunday. On a
        ' Wednesday (3) it steps back three days, and five days later gives the Friday.
        dateLeave = Date.Today.AddDays(-Date.Today.DayOfWeek)
        dateLeaveEnd = dateLeave.AddDays(5)
    End Sub
    Private Sub NextWeekDate()
        ' Days to the next Monday, never zero, as in the "Next week" going-on-leave choice: on a
        ' Monday it is forced to 7. The range then runs Monday to Sunday.
        dateNextLeave = Date.Today.AddDays(If(Date.Today.DayOfWeek = DayOfWeek.Monday, 7, (7 - Date.Today.DayOfWeek + 1) Mod 7))
        ' The end is the Sunday after that Monday.
        dateNextLeaveEnd = dateNextLeave.AddDays(6)
    End Sub
    Private Sub loadTimeTable()
        Dim comm As New MySqlCommand
        ' Every loader shares the designer's adapter and swaps its SelectCommand. Fill only runs
        ' once connect has set this command; a failed connect (connect shows its own box) or any
        ' exception is reported and leaves the table as cleared above.
        Dim myda As MySqlDataAdapter = MySqlDataAdapter1
        Try
            dsHr.dtLeaveTimeTable.Clear()
            With comm
                If mycon.connect = True Then
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "SelectEmployeeLeaveTimeTableByPeriod"

                    ' .Date drops the time part the pickers may carry, so the procedure receives
                    ' whole days.
                    .Parameters.AddWithValue("pDateFrom", dtpDateFrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpDateTo.Value.Date)
                    'EXECUTE SELECT COMMAND
                    myda.SelectCommand = comm
                    myda.Fill(dsHr.dtLeaveTimeTable)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            comm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Lists employees on leave within the load-time week into dtEmployeesOnLeave, the same table
    ''' that loadEmployeesOnLeaveByType fills.
    ''' </summary>
    Private Sub loadEmployeesOnLeave()
        Dim comm As New MySqlCommand
        Dim myda As MySqlDataAdapter = MySqlDataAdapter1
        Try
            ' Clearing first keeps rows from an earlier load from sitting beside the new ones; any
            ' exception below is caught and not reported.
            dsHr.dtEmployeesOnLeave.Clear()
            With comm
                If mycon.connect = True Then
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "SelectEmployeesOnLeave"

                    .Parameters.AddWithValue("pdatefrom", dateLeave)
                    .Parameters.AddWithValue("pdateto", dateLeaveEnd)


                    'EXECUTE SELECT COMMAND
                    myda.SelectCommand = comm
                End If

                myda.Fill(dsHr.dtEmployeesOnLeave)
            End With
        Catch ex As Exception
        Finally
            comm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the week-based pages: writes their range row, fills the going-on-leave and on-leave
    ''' tables, then redraws ReportViewer5.
    ''' </summary>
    Private Sub LeaveEmployees()
        DatesWeekEnding()
        loadEmployeesGoingOnLeave()
        loadEmployeesOnLeave()
        ReportViewer5.RefreshReport()
    End Sub

    ''' <summary>
    ''' Fills dtEmployeesGoingOnLeave from the authorized-leave procedure for next week's fixed
    ''' range. A btnGoing click later replaces these rows with the picker range.
    ''' </summary>
    Private Sub loadEmployeesGoingOnLeave()
        Dim comm As New MySqlCommand
        Dim myda As MySqlDataAdapter = MySqlDataAdapter1
        Try
            dsHr.dtEmployeesGoingOnLeave.Clear()
            With comm
                If mycon.connect = True Then
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "SelectEmployeesLeaveAuthorized"

                    .Parameters.AddWithValue("pdatefrom", dateNextLeave)
                    .Parameters.AddWithValue("pdateto", dateNextLeaveEnd)


                    'EXECUTE SELECT COMMAND
                    myda.SelectCommand = comm
                End If

                myda.Fill(dsHr.dtEmployeesGoingOnLeave)
            End With
        Catch ex As Exception
        Finally
            comm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Targets the same table as loadEmployeesGoingOnLeave, but takes its range from the
    ''' going-on-leave pickers; only btnGoing calls it.
    ''' </summary>
    Private Sub loadEmployeesGoingOnFutureLeave()
        Dim comm As New MySqlCommand
        Dim myda As MySqlDataAdapter = MySqlDataAdapter1
        Try
            dsHr.dtEmployeesGoingOnLeave.Clear()
            With comm
                If mycon.connect = True Then
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "SelectEmployeesGoingOnFutureLeave"

                    .Parameters.AddWithValue("pGoingdatefrom", dtpGoingDateFrom.Value.Date)
                    .Parameters.AddWithValue("pGoingdateto", dtpGoingDateTo.Value.Date)


                    'EXECUTE SELECT COMMAND
                    myda.SelectCommand = comm
                End If

                myda.Fill(dsHr.dtEmployeesGoingOnLeave)
            End With
        Catch ex As Exception
        Finally
            comm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites dsInvoice.dtDates as a single row holding the going-on-leave picker range. Dates
    ''' writes the same table, so whichever of the two ran last decides the range stored there.
    ''' </summary>
    Public Sub GoingDates()
        Try
            dsInvoice.dtDates.Clear()
            Dim workingDates As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim x As DataRow = dsInvoice.Tables("dtDates").NewRow()
            x("datefrom") = dtpGoingDateFrom.Value.Date
            x("dateto") = dtpGoingDateTo.Value.Date
            dsInvoice.dtDates.Rows.Add(x)
        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Writes the same single row as GoingDates, but from the main range pickers. Any exception is
    ''' swallowed and can leave the table cleared.
    ''' </summary>
    Public Sub Dates()
        Try
            dsInvoice.dtDates.Clear()
            Dim workingDates As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim x As DataRow = dsInvoice.Tables("dtDates").NewRow()
            x("datefrom") = dtpDateFrom.Value.Date
            x("dateto") = dtpDateTo.Value.Date
            dsInvoice.dtDates.Rows.Add(x)
        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Writes the load-time week into dsReports.dtDates, a table separate from the dsInvoice one,
    ''' so the week pages keep their range when the main or going-on-leave range changes.
    ''' </summary>
    Public Sub DatesWeekEnding()
        Try
            dsReports.dtDates.Clear()
            Dim workingDates As DataColumn = dsReports.Tables("dtDates").Columns(0)
            Dim x As DataRow = dsReports.Tables("dtDates").NewRow()
            x("datefrom") = dateLeave
            x("dateto") = dateLeaveEnd
            dsReports.dtDates.Rows.Add(x)
        Catch ex As Exception

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' The procedure receives only the calendar year, so any picker date within the same year gives
    ''' the same result.
    ''' </summary>
    Private Sub loadLeaveTaken(yr As Integer)
        Dim comm As New MySqlCommand
        Dim myda As MySqlDataAdapter = MySqlDataAdapter1
        Try
            dsHr.dtLeaveTaken.Clear()
            With comm
                If mycon.connect = True Then
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "SelectLeaveTakenAndLeft"

                    .Parameters.AddWithValue("pYear", yr)

                    'EXECUTE SELECT COMMAND
                    myda.SelectCommand = comm
                End If

                myda.Fill(dsHr.dtLeaveTaken)
            End With
        Catch ex As Exception
        Finally
            comm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtLeaveNotTaken1 for one year. Load and btnOK both pass the year of dtpDateTo, so a
    ''' main range ending in another year changes this report.
    ''' </summary>
    Private Sub loadLeaveNotTaken(yr As Integer)
        Dim comm As New MySqlCommand
        Dim myda As MySqlDataAdapter = MySqlDataAdapter1
        Try
            dsHr.dtLeaveNotTaken1.Clear()
            With comm
                If mycon.connect = True Then
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "selectLeaveNotTaken1"

                    .Parameters.AddWithValue("pYear", yr)

                    'EXECUTE SELECT COMMAND
                    myda.SelectCommand = comm
                End If

                myda.Fill(dsHr.dtLeaveNotTaken1)
            End With
        Catch ex As Exception
        Finally
            comm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Takes no parameters, so each reload returns the full employee list as it currently stands in
    ''' the database.
    ''' </summary>
    Private Sub loadEMPLOYEES()
        Dim comm As New MySqlCommand
        Dim myda As MySqlDataAdapter = MySqlDataAdapter1
        Try
            dsReports.dtEmployee.Clear()
            With comm
                If mycon.connect = True Then
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "SelectEmployees"

                    'EXECUTE SELECT COMMAND
                    myda.SelectCommand = comm
                End If

                myda.Fill(dsReports.dtEmployee)
            End With
        Catch ex As Exception
        Finally
            comm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs when ReportViewer1 raises ReportRefresh. It reloads the time table and the main range
    ''' row before redrawing, and it also redraws ReportViewer6.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        loadTimeTable()
        Dates()
        ReportViewer1.RefreshReport()
        ReportViewer6.RefreshReport()
    End Sub

    ''' <summary>
    ''' Handles btnOK, which cboDate1 choices trigger through PerformClick. Both yearly loads take
    ''' dtpDateTo's year here, so the leave-taken page follows the main range rather than
    ''' dtpLeaveTakenYear until that picker changes again.
    ''' </summary>
    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        loadTimeTable()
        Dates()
        loadLeaveTaken(dtpDateTo.Value.Year)
        loadLeaveNotTaken(dtpDateTo.Value.Year)
        loadEMPLOYEES()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
        ReportViewer3.RefreshReport()
        ReportViewer4.RefreshReport()
        ReportViewer6.RefreshReport()

    End Sub

    ''' <summary>
    ''' Each recognised choice sets dtpDateFrom and dtpDateTo and then clicks btnOK in code. Text
    ''' that matches no branch changes nothing, and any exception is dropped.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate1.SelectionChangeCommitted
        Try
            If cboDate1.Text = "Today" Then
                dtpDateFrom.Value = Now.Date
                dtpDateTo.Value = Now.Date
                btnOK.PerformClick()
            ElseIf cboDate1.Text = "This month" Then
                Dim x As Integer = 1

                ' For example, in month 2 of a leap year DaysInMonth returns 29, so the range ends
                ' on day 29.
                Dim days As Integer = DateTime.DaysInMonth(Now.Year, Now.Month())

                Dim newFDate As New Date(Now.Year, Now.Month(), 1)
                Dim newTDate As New Date(Now.Year, Now.Month(), days)
                dtpDateFrom.Value = newFDate
                dtpDateTo.Value = newTDate
                btnOK.PerformClick()
            ElseIf cboDate1.Text = "This month to date" Then
                Dim x As Integer = 1

                Dim days As Integer = DateTime.DaysInMonth(Now.Year, Now.Month())

                Dim newFDate As New Date(Now.Year, Now.Month(), 1)
                ' The range runs from the first of the month to today, so on day 1 both pickers
                ' hold the same date.
                Dim newTDate As Date = Date.Today
                dtpDateFrom.Value = newFDate
                dtpDateTo.Value = newTDate
                btnOK.PerformClick()
            ElseIf cboDate1.Text = "Yesterday" Then
                Dim d As New TimeSpan(1)
                Dim yesterday As Date = Now.Date.Subtract(d)
                dtpDateFrom.Value = yesterday
                dtpDateTo.Value = yesterday

                btnOK.PerformClick()
            ElseIf cboDate1.Text = "Last month" Then
                Dim x As Integer = 1
                ' In month 1 this gives 0, which is rolled to month 12 of the previous year; in
                ' any other month the year stays the same.
                Dim prevMonth = Now.Month - x
                Dim y As Integer
                If (prevMonth = 0) Then
                    prevMonth = 12
                    y = Now.Year - x
                Else
                    y = Now.Year
                End If
                Dim newDate As New Date(y, prevMonth, 1)
                Dim days As Integer = DateTime.DaysInMonth(y, prevMonth)
                Dim newdate2 As New Date(y, prevMonth, days)
                dtpDateFrom.Value = newDate
                dtpDateTo.Value = newdate2
                btnOK.PerformClick()
            ElseIf cboDate1.Text = "Next month" Then
                Dim x As Integer = 1
                ' From month 12 this gives 13, which is rolled to month 1 of the next year.
                Dim nextMonth = Now.Month + x
                Dim y As Integer
                If (nextMonth = 13) Then
                    nextMonth = 1
                    y = Now.Year + x
                Else
                    y = Now.Year
                End If
                Dim newdate As New Date(y, nextMonth, 1)
                Dim days As Integer = DateTime.DaysInMonth(y, nextMonth)
                Dim newdate2 As New Date(y, nextMonth, days)
                dtpDateFrom.Value = newdate
                dtpDateTo.Value = newdate2
                btnOK.PerformClick()
            ElseIf cboDate1.Text = "This year" Then
                ' The whole calendar year, from month 1 day 1 to month 12 day 31.
                Dim newFDate As New Date(Now.Year, 1, 1)
                Dim newTDate As New Date(Now.Year, 12, 31)
                dtpDateFrom.Value = newFDate
                dtpDateTo.Value = newTDate
                btnOK.PerformClick()
            ElseIf cboDate1.Text = "Last year" Then
                Dim newFDate As New Date(Now.Year - 1, 1, 1)
                Dim newTDate As New Date(Now.Year - 1, 12, 31)
                dtpDateFrom.Value = newFDate
                dtpDateTo.Value = newTDate
                btnOK.PerformClick()
            ElseIf cboDate1.Text = "This year to date" Then
                Dim newFDate As New Date(Now.Year, 1, 1)
                Dim newTDate As Date = Date.Today
                dtpDateFrom.Value = newFDate
                dtpDateTo.Value = newTDate
                btnOK.PerformClick()
            ElseIf cboDate1.Text = "Last year to date" Then
                Dim newFDate As New Date(Now.Year - 1, 1, 1)
                ' The same day one year back. AddYears turns day 29 of month 2 into day 28 when
                ' the earlier year is not a leap year.
                Dim newTDate As Date = Date.Today.AddYears(-1)
                dtpDateFrom.Value = newFDate
                dtpDateTo.Value = newTDate
                btnOK.PerformClick()
            ElseIf cboDate1.Text = "This week" Then
                ' Sunday to Saturday: on a Thursday (4) it steps back four days and then adds six.
                ' ThisWeekDate, by contrast, ends on Friday.
                Dim newFDate As Date = Date.Today.AddDays(-Date.Today.DayOfWeek)
                Dim newTDate As Date = newFDate.AddDays(6)
                dtpDateFrom.Value = newFDate
                dtpDateTo.Value = newTDate
                btnOK.PerformClick()

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Recomputes no dates; it reuses the range fields set at load.
    ''' </summary>
    Private Sub KryptonLinkLabel1_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel1.LinkClicked
        LeaveEmployees()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click

    End Sub

    ''' <summary>
    ''' Follows the same pattern as the main combo but drives the going-on-leave pickers. Each
    ''' branch ends with a click on btnGoing in code, and exceptions are dropped.
    ''' </summary>
    Private Sub cboDateGoingOnLeave_SelectionChangeCommitted_1(sender As Object, e As EventArgs) Handles cboDateGoingOnLeave.SelectionChangeCommitted
        Try
            If cboDateGoingOnLeave.Text = "Today" Then
                dtpGoingDateFrom.Value = Now.Date
                dtpGoingDateTo.Value = Now.Date
                btnGoing.PerformClick()
            ElseIf cboDateGoingOnLeave.Text = "Tomorrow" Then
                ' A four-argument TimeSpan of one whole day, so both pickers get tomorrow's date.
                Dim d As New TimeSpan(1, 0, 0, 0)
                Dim yesterday As Date = Now.Date.Add(d)
                dtpGoingDateFrom.Value = yesterday
                dtpGoingDateTo.Value = yesterday

                btnGoing.PerformClick()
            ElseIf cboDateGoingOnLeave.Text = "Next month" Then
                Dim x As Integer = 1
                Dim nextMonth = Now.Month + x
                Dim y As Integer
                If (nextMonth = 13) Then
                    nextMonth = 1
                    y = Now.Year + x
                Else
                    y = Now.Year
                End If
                Dim newdate As New Date(y, nextMonth, 1)
                Dim days As Integer = DateTime.DaysInMonth(y, nextMonth)
                Dim newdate2 As New Date(y, nextMonth, days)
                dtpGoingDateFrom.Value = newdate
                dtpGoingDateTo.Value = newdate2
                btnGoing.PerformClick()
            ElseIf cboDateGoingOnLeave.Text = "Next week" Then
                ' Uses the same next-Monday formula as NextWeekDate. On a Saturday (6) it adds (7
                ' - 6 + 1) Mod 7 = 2 days, and six more days gives the Sunday.
                Dim newFDate As Date = Today.AddDays(If(Today.DayOfWeek = DayOfWeek.Monday, 7, (7 - Today.DayOfWeek + 1) Mod 7))
                Dim newTDate As Date = newFDate.AddDays(6)
                dtpGoingDateFrom.Value = newFDate
                dtpGoingDateTo.Value = newTDate
                btnGoing.PerformClick()

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the table before writing the range row, then redraws ReportViewer7; this is the only
    ''' place that viewer is refreshed.
    ''' </summary>
    Private Sub btnGoing_Click(sender As Object, e As EventArgs) Handles btnGoing.Click
        loadEmployeesGoingOnFutureLeave()
        GoingDates()
        ReportViewer7.RefreshReport()
    End Sub

    Private Sub cboDateGoingOnLeave_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDateGoingOnLeave.SelectedIndexChanged

    End Sub

    Private Sub KryptonLinkLabel2_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel2.LinkClicked

    End Sub

    ''' <summary>
    ''' Filters the on-leave page by excuse type. Dates writes the main picker range into
    ''' dsInvoice.dtDates, while the query itself uses the load-time week fields.
    ''' </summary>
    Private Sub cboExcuseType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboExcuseType.SelectionChangeCommitted
        Dates()
        loadEmployeesOnLeaveByType()
        ReportViewer5.RefreshReport()
    End Sub

    ''' <summary>
    ''' Uses the same range as loadEmployeesOnLeave plus the chosen type text, and its rows replace
    ''' the unfiltered ones in dtEmployeesOnLeave.
    ''' </summary>
    Private Sub loadEmployeesOnLeaveByType()
        Dim comm As New MySqlCommand
        Dim myda As MySqlDataAdapter = MySqlDataAdapter1
        Try
            dsHr.dtEmployeesOnLeave.Clear()
            With comm
                If mycon.connect = True Then
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "SelectEmployeesOnLeaveByType"

                    .Parameters.AddWithValue("pdatefrom", dateLeave)
                    .Parameters.AddWithValue("pdateto", dateLeaveEnd)
                    .Parameters.AddWithValue("pType", cboExcuseType.Text)

                    'EXECUTE SELECT COMMAND
                    myda.SelectCommand = comm
                End If

                myda.Fill(dsHr.dtEmployeesOnLeave)
            End With
        Catch ex As Exception
        Finally
            comm.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Reloads after the dropdown closes. ValueChanged below also reloads, so a calendar pick can
    ''' run the query from both handlers.
    ''' </summary>
    Private Sub dtpLeaveTakenYear_CloseUp(sender As Object, e As EventArgs) Handles dtpLeaveTakenYear.CloseUp
        loadLeaveTaken(dtpLeaveTakenYear.Value.Year)
        ReportViewer3.RefreshReport()
    End Sub

    ''' <summary>
    ''' Also fires for typed edits and for values set in code, so every change of day, not only of
    ''' year, reloads the leave-taken page.
    ''' </summary>
    Private Sub dtpLeaveTakenYear_ValueChanged(sender As Object, e As EventArgs) Handles dtpLeaveTakenYear.ValueChanged
        loadLeaveTaken(dtpLeaveTakenYear.Value.Year)
        ReportViewer3.RefreshReport()
    End Sub
End Class
