' Loads HR data from MySQL into typed DataSet tables and refreshes the report viewers bound to
' them. Choosing a period in cboDate1 sets the two date pickers and then clicks btnOK, whose
' handler reloads the leave and employee tables before refreshing the viewers. Choosing an
' employee in cboEmployee stores its ID in EmployeeID, which the two by-ID loaders send as their
' query parameter. Each loader clears its target table, runs a query only when mycon.connect()
' returns True, points the shared MySqlDataAdapter1 at a new command and fills the table, showing
' any error message in a box.
Imports LansaVex
Imports ComponentFactory.Krypton.Toolkit
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Imports System.Drawing.Printing

Public Class UIHREmployeeReports1
    ''' <summary>
    ''' One connection wrapper serves every loader; each loader uses its _cn as the command
    ''' connection, but only after connect() has returned True.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Filled by ThisWeekDate with the Sunday starting the current week; dateLeaveEnd holds the
    ''' Saturday six days later.
    ''' </summary>
    Dim dateLeave As Date
    Dim dateLeaveEnd As Date
    ''' <summary>
    ''' Filled by NextWeekDate and read by loadEmployeesGoingOnLeave, so NextWeekDate must run first
    ''' or both stay at Date's default value.
    ''' </summary>
    Dim dateNextLeave As Date
    Dim dateNextLeaveEnd As Date
    ''' <summary>
    ''' Stays 0 until the user picks someone in cboEmployee; the by-ID loaders send whatever value
    ''' is here.
    ''' </summary>
    Dim EmployeeID As Integer = 0

    ''' <summary>
    ''' Setting cboDate1.Text in code does not raise SelectionChangeCommitted, so btnOK is not
    ''' clicked on load and the leave tables stay empty until the user acts.
    ''' </summary>
    Private Sub UIEmployeeLeaveTimeTableRpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        cboDate1.Text = "This month"
        loadEmployeesCombo()
        loadEMPLOYEES()
        loadEMPLOYEES1()
        ' The viewers are refreshed only after the fills above, so they render the freshly loaded
        ' tables.
        lvAppointment.RefreshReport()
        rptEmployeeDetails1.RefreshReport()
        ReportViewer1.RefreshReport()
        rpvwrStaffListEmployDate.RefreshReport()

    End Sub
    Private Sub loadEmployeesCombo()
        Dim cmbo As New loadsticombos
        cmbo.loademployees(cboEmployee)
    End Sub

    Private Sub ThisWeekDate()
        ' DayOfWeek counts Sunday as 0, so subtracting it lands on this week's Sunday; on a
        ' Thursday (4) it goes back four days.
        dateLeave = Date.Today.AddDays(-CInt(Date.Today.DayOfWeek))
        dateLeaveEnd = dateLeave.AddDays(6)

    End Sub

    Private Sub NextWeekDate()
        ' Goes to the next Sunday, so a Wednesday (3) gives today plus 4 days.
        dateNextLeave = Date.Today.AddDays(7 - CInt(Date.Today.DayOfWeek))
        dateNextLeaveEnd = dateNextLeave.AddDays(6)

    End Sub

    ''' <summary>
    ''' Writes into dtEmployeeDetails, the same table that loadEMPLOYEES1 fills with all employees,
    ''' so the table holds whichever load ran last.
    ''' </summary>
    Private Sub loadEmployeeDetailsByID()
        Dim cmd As New MySqlCommand()
        Try
            ' Cleared before Fill so rows are replaced, not appended. If anything below throws,
            ' the error is shown and the table stays empty.
            dsHr.dtEmployeeDetails.Clear()
           
            If (mycon.connect()) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectEmployeeByID"

                    ' The parameter name must match the stored procedure's own parameter name.
                    .Parameters.AddWithValue("pEmployeeID", EmployeeID)
                End With
                ' The adapter is shared by all loaders, so its SelectCommand is replaced on every
                ' call before Fill.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsHr.dtEmployeeDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' The command is disposed whether connect() failed, Fill threw or all went well.
            cmd.Dispose()
        End Try
    End Sub

    Private Sub loadEmployeeQualificationByID()
        Dim cmd As New MySqlCommand()
        Try
            dsHr.dtProfessionalQualifications.Clear()

            If (mycon.connect()) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    ' A plain text query with a named parameter, unlike the other loaders, which
                    ' call stored procedures.
                    .CommandText = "Select * from employeeprofession where EmployeeID = @EmployeeID"
                    .Parameters.AddWithValue("@EmployeeID", EmployeeID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsHr.dtProfessionalQualifications)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            cmd.Dispose()
        End Try
    End Sub


    Private Sub loadEmployeesOnLeave()
        Dim cmd As New MySqlCommand()
        Try
            dsHr.dtEmployeesOnLeave.Clear()

            If (mycon.connect()) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectEmployeesOnLeave"
                    ' .Date drops the picker's time of day, so both bounds are passed as midnight.
                    .Parameters.AddWithValue("pdatefrom", dtpDateFrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpDateTo.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsHr.dtEmployeesOnLeave)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            cmd.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Dates must run before the refresh so dtDates holds the picker range. NextWeekDate must run
    ''' before loadEmployeesGoingOnLeave because that loader reads the next-week fields. The
    ''' going-on-leave list always covers next week, whatever the pickers show.
    ''' </summary>
    Private Sub LeaveEmployees()

        Dates()
        NextWeekDate()
        loadEmployeesGoingOnLeave()
        loadEmployeesOnLeave()
        ReportViewer5.RefreshReport()
    End Sub


    Private Sub loadEmployeesGoingOnLeave()
        Dim cmd As New MySqlCommand()
        Try
            dsHr.dtEmployeesGoingOnLeave.Clear()

            If (mycon.connect()) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectEmployeesLeaveAuthorized"
                    ' On a Sunday, DayOfWeek is 0, so NextWeekDate moves today forward by 7 days
                    ' to the following Sunday and does not keep today.
                    .Parameters.AddWithValue("pdatefrom", dateNextLeave)
                    .Parameters.AddWithValue("pdateto", dateNextLeaveEnd)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsHr.dtEmployeesGoingOnLeave)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Leaves dtDates with exactly one row holding the picker range. Any exception is caught and
    ''' ignored, which can leave the table empty after Clear.
    ''' </summary>
    Public Sub Dates()
        Try
            dsInvoice.dtDates.Clear()

            Dim column As DataColumn
            column = dsInvoice.Tables("dtDates").Columns(0)
            Dim NewRow As DataRow
            ' NewRow only creates a row with the table's schema; the row becomes part of the table
            ' only when Rows.Add is called below.
            NewRow = dsInvoice.Tables("dtDates").NewRow()
            NewRow("datefrom") = dtpDateFrom.Value.Date
            NewRow("dateto") = dtpDateTo.Value.Date

            dsInvoice.dtDates.Rows.Add(NewRow)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' btnOK passes the year of dtpDateTo, so a range running from December into January is
    ''' reported for the January year.
    ''' </summary>
    Private Sub loadLeaveTaken(ByVal yr As Integer)
        Dim cmd As New MySqlCommand()
        Try
            dsHr.dtLeaveTaken.Clear()

            If (mycon.connect()) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectLeaveTakenAndLeft"
                    .Parameters.AddWithValue("pYear", yr)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsHr.dtLeaveTaken)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            cmd.Dispose()
        End Try
    End Sub

    Private Sub loadLeaveNotTaken(ByVal yr As Integer)
        Dim cmd As New MySqlCommand()
        Try
            dsHr.dtLeaveNotTaken.Clear()

            If (mycon.connect()) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    ' Same pattern as loadLeaveTaken, filling dtLeaveNotTaken for the given year.
                    .CommandText = "selectLeaveNotTaken"
                    .Parameters.AddWithValue("pYear", yr)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsHr.dtLeaveNotTaken)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Takes no parameters and replaces the whole contents of dsReports.dtEmployee on every call.
    ''' </summary>
    Private Sub loadEMPLOYEES()
        Dim cmd As New MySqlCommand()
        Try
            dsReports.dtEmployee.Clear()

            If (mycon.connect()) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectEmployees"
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtEmployee)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the same dtEmployeeDetails table as loadEmployeeDetailsByID, so after this runs, a
    ''' single employee's details are replaced by the full list.
    ''' </summary>
    Private Sub loadEMPLOYEES1()
        Dim cmd As New MySqlCommand()
        Try
            dsHr.dtEmployeeDetails.Clear()

            If (mycon.connect()) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeesAndQualification"
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsHr.dtEmployeeDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on lvAppointment's refresh and reloads all employees with qualifications into
    ''' dtEmployeeDetails before redrawing that viewer.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles lvAppointment.ReportRefresh

        loadEMPLOYEES1()
        lvAppointment.RefreshReport()

    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Dates runs again inside LeaveEmployees with the same picker values and gives the same
        ' single row. Neither ReportViewer1 nor rpvwrStaffListEmployDate is refreshed here.
        Dates()
        loadLeaveTaken(dtpDateTo.Value.Year)
        loadLeaveNotTaken(dtpDateTo.Value.Year)
        LeaveEmployees()
        loadEMPLOYEES()
        lvAppointment.RefreshReport()
        rptEmployeeDetails1.RefreshReport()
        rptPIF.RefreshReport()
        ReportViewer4.RefreshReport()
        ReportViewer6.RefreshReport()
    End Sub

    ''' <summary>
    ''' Each branch sets both pickers and then clicks btnOK, so every listed period reloads the
    ''' reports. Text that matches no branch changes nothing, and any exception is caught and
    ''' ignored.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate1.SelectionChangeCommitted
        Try
            Dim datefrom As Date
            Dim daysmnth As Integer
            Dim tdatefrom, tdateto As Date
            Dim dmy As Integer
            If cboDate1.Text = "Today" Then
                dtpDateFrom.Value = Now.Date
                dtpDateTo.Value = Now.Date

                btnOK.PerformClick()

            ElseIf cboDate1.Text = "This month" Then
                dmy = 1
                daysmnth = Date.DaysInMonth(Now.Year, Now.Month)
                ' DaysInMonth gives the last day, for example 28 or 29 for February, so the range
                ' ends on the true last day of the month.
                tdatefrom = New Date(Now.Year, Now.Month, 1)
                tdateto = New Date(Now.Year, Now.Month, daysmnth)
                dtpDateFrom.Value = tdatefrom
                dtpDateTo.Value = tdateto
                btnOK.PerformClick()

            ElseIf cboDate1.Text = "This month to date" Then
                dmy = 1
                daysmnth = Date.DaysInMonth(Now.Year, Now.Month)
                tdatefrom = New Date(Now.Year, Now.Month, 1)
                tdateto = Date.Today
                dtpDateFrom.Value = tdatefrom
                dtpDateTo.Value = tdateto
                btnOK.PerformClick()

            ElseIf cboDate1.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so the result is the last instant of the previous day.
                ' The loaders and Dates read .Value.Date, so both bounds become yesterday's date.
                Dim span As New TimeSpan(1)
                datefrom = Now.Date.Subtract(span)
                dtpDateFrom.Value = datefrom
                dtpDateTo.Value = datefrom

                btnOK.PerformClick()

            ElseIf cboDate1.Text = "Last month" Then
                dmy = 1
                ' In January, month 0 wraps to 12 and the year drops by one, so the range is
                ' December of the previous year.
                Dim mnth As Integer = Now.Month - 1
                Dim yr As Integer
                If mnth = 0 Then
                    mnth = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If
                tdatefrom = New Date(yr, mnth, 1)
                daysmnth = Date.DaysInMonth(yr, mnth)
                tdateto = New Date(yr, mnth, daysmnth)
                dtpDateFrom.Value = tdatefrom
                dtpDateTo.Value = tdateto

                btnOK.PerformClick()

            ElseIf cboDate1.Text = "Next month" Then
                dmy = 1
                ' In December, month 13 wraps to 1 of the next year.
                Dim mnth As Integer = Now.Month + 1
                Dim yr As Integer
                If mnth = 13 Then
                    mnth = 1
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If
                tdatefrom = New Date(yr, mnth, 1)
                daysmnth = Date.DaysInMonth(yr, mnth)
                tdateto = New Date(yr, mnth, daysmnth)
                dtpDateFrom.Value = tdatefrom
                dtpDateTo.Value = tdateto

                btnOK.PerformClick()

            ElseIf cboDate1.Text = "This year" Then
                tdatefrom = New Date(Now.Year, 1, 1)
                tdateto = New Date(Now.Year, 12, 31)
                dtpDateFrom.Value = tdatefrom
                dtpDateTo.Value = tdateto

                btnOK.PerformClick()

            ElseIf cboDate1.Text = "Last year" Then
                tdatefrom = New Date(Now.Year - 1, 1, 1)
                tdateto = New Date(Now.Year - 1, 12, 31)
                dtpDateFrom.Value = tdatefrom
                dtpDateTo.Value = tdateto

                btnOK.PerformClick()

            ElseIf cboDate1.Text = "This year to date" Then
                tdatefrom = New Date(Now.Year, 1, 1)
                tdateto = Date.Today
                dtpDateFrom.Value = tdatefrom
                dtpDateTo.Value = tdateto

                btnOK.PerformClick()

            ElseIf cboDate1.Text = "Last year to date" Then
                tdatefrom = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) keeps the same day and month in the previous year, and turns
                ' February 29 into February 28.
                tdateto = Date.Today.AddYears(-1)
                dtpDateFrom.Value = tdatefrom
                dtpDateTo.Value = tdateto

                btnOK.PerformClick()

            ElseIf cboDate1.Text = "This week" Then
                ' Uses the same Sunday-to-Saturday rule as ThisWeekDate, but writes the result to
                ' the pickers, not to the fields.
                tdatefrom = Date.Today.AddDays(-CInt(Date.Today.DayOfWeek))
                tdateto = tdatefrom.AddDays(6)
                dtpDateFrom.Value = tdatefrom
                dtpDateTo.Value = tdateto

                btnOK.PerformClick()

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel1.LinkClicked
        LeaveEmployees()
    End Sub

    Private Sub cboEmployee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboEmployee.SelectionChangeCommitted

        ' EmployeeID must be set before the two loaders below, because both read it. The cast
        ' expects every combo item to be a LansaVex.employee, as loadsticombos.loademployees
        ' supplies.
        EmployeeID = CType(cboEmployee.SelectedItem, LansaVex.employee).employeeid

        loadEmployeeDetailsByID()
        loadEmployeeQualificationByID()
        ' Only rptPIF is redrawn, although dtEmployeeDetails now holds just this employee for any
        ' viewer bound to it.
        rptPIF.RefreshReport()

    End Sub

    Private Sub cboExcuseType_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Reloads both employee tables and redraws all four employee viewers whenever this viewer
    ''' refreshes. Errors are caught and ignored, so no message box appears.
    ''' </summary>
    Private Sub rpvwrStaffListEmployDate_ReportRefresh(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles rpvwrStaffListEmployDate.ReportRefresh
        Try
            loadEMPLOYEES()
            loadEMPLOYEES1()
            lvAppointment.RefreshReport()
            rptEmployeeDetails1.RefreshReport()
            ReportViewer1.RefreshReport()
            rpvwrStaffListEmployDate.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub
End Class
