' Shows audit-trail records for a chosen trail type, employee and date range by running a MySQL
' stored procedure into a dataset table that a report viewer displays. All loading goes through
' AuditDetails, which is reached from the date-preset handler, the close-up handlers of both date
' pickers and the Get button. Those callers pass the trail type and dates, while the selected
' employee travels through the shared empid field. The employee combo must be filled by
' loademployees before a committed selection can set empid.
Imports MySql.Data.MySqlClient

Public Class UIAuditTrail
    Private mycon As New LansaVex.conn
    ''' <summary>
    ''' Stays 0 until an employee is committed in cboEmployee, and the refresh link sets it back to
    ''' 0; every load sends its current value.
    ''' </summary>
    Private empid As Integer = 0
    Private list As New loadsticombos
    ''' <summary>
    ''' This also handles commits on Cbotrailtype, so changing the trail type reloads the data; if
    ''' the preset text matches no branch, the pickers keep their values.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted, Cbotrailtype.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
            ElseIf cboDate.Text = "This month" Then
                Dim numdays, monthh, yearr As Integer
                Dim startDate, endDate As DateTime
                monthh = 1
                numdays = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                startDate = New DateTime(Now.Year, (Now.Month), 1)
                endDate = New DateTime(Now.Year, (Now.Month), numdays)
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
            ElseIf cboDate.Text = "This month to date" Then
                Dim numdays, monthh, yearr As Integer
                Dim startDate, endDate As DateTime
                monthh = 1
                numdays = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                startDate = New DateTime(Now.Year, (Now.Month), 1)
                endDate = System.DateTime.Today

                dtpFrom.Value = startDate
                dtpTo.Value = endDate
            ElseIf cboDate.Text = "Yesterday" Then
                Dim startDate As DateTime
                Dim span As New TimeSpan(1)
                startDate = Now.Date.Subtract(span)
                dtpFrom.Value = startDate
                dtpTo.Value = startDate
            ElseIf cboDate.Text = "Last month" Then
                Dim numdays, monthh, yearr As Integer
                Dim startDate, endDate As DateTime
                monthh = 1
                monthh = Now.Month - 1
                If monthh = 0 Then
                    monthh = 12
                    yearr = Now.Year - 1
                Else
                    yearr = Now.Year
                End If
                startDate = New DateTime(yearr, (monthh), 1)
                numdays = System.DateTime.DaysInMonth(yearr, (monthh))
                endDate = New DateTime(yearr, (monthh), numdays)
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
            ElseIf cboDate.Text = "This year" Then
                Dim startDate, endDate As DateTime
                startDate = New DateTime(Now.Year, 01, 1)
                endDate = New DateTime(Now.Year, 12, 31)
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
            ElseIf cboDate.Text = "Last year" Then
                Dim startDate, endDate As DateTime
                startDate = New DateTime(Now.Year - 1, 01, 1)
                endDate = New DateTime(Now.Year - 1, 12, 31)
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
            ElseIf cboDate.Text = "This year to date" Then
                Dim startDate, endDate As DateTime
                startDate = New DateTime(Now.Year, 01, 1)
                endDate = System.DateTime.Today
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
            ElseIf cboDate.Text = "Last year to date" Then
                ' The end date is today's day and month one year back, so the range covers the
                ' same part of last year as "This year to date" covers of this year.
                Dim startDate, endDate As DateTime
                startDate = New DateTime(Now.Year - 1, 01, 1)
                endDate = System.DateTime.Today.AddYears(-1)
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
            End If
            ' The .Date parts are passed so time of day from the pickers does not enter the query;
            ' any exception in the handler is caught and nothing is shown.
            AuditDetails(Cbotrailtype.Text, dtpFrom.Value.Date, dtpTo.Value.Date)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The table is cleared first, so if the connection fails or the procedure raises an error, the
    ''' report shows no rows rather than the previous result.
    ''' </summary>
    Private Sub AuditDetails(ByVal trailtype As String, ByVal datefrom As DateTime, ByVal dateTo As DateTime)
        Dim myCommand As New MySqlCommand
        Try
            dsDashboard.dtAuditTrail.Clear()
            ' Nothing is queried unless connect returns True, but the Finally block and
            ' RefreshReport still run.
            If mycon.connect = True Then
                With myCommand
                    .Connection = mycon._cn
                    .CommandText = "SelectUserLogActivies"
                    .Parameters.AddWithValue("pTrailType", trailtype)
                    ' This is the empid field rather than a parameter, so it reflects the last
                    ' committed employee, or 0.
                    .Parameters.AddWithValue("pEmployeeId", empid)
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateTo", dateTo)
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = myCommand
                MySqlDataAdapter1.Fill(dsDashboard.dtAuditTrail)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Audit Trail")
        Finally
            ' The shared connection is closed after every load; the next call relies on connect to
            ' open it again.
            If myCommand.Connection IsNot Nothing Then
                myCommand.Connection.Close()
            End If
            myCommand.Dispose()
        End Try
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' The dates are read from the pickers' Text and parsed; when From is later than To, To is
    ''' pulled back to From and no load happens.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Dim fromDate As Object = Convert.ToDateTime(dtpFrom.Text)
        Dim toDate As Object = Convert.ToDateTime(dtpTo.Text)
        If fromDate > toDate Then
            MsgBox("From Date Must be Less Than To Date", MsgBoxStyle.Information, "Date Selection")
            dtpTo.Value = dtpFrom.Value
        Else
            AuditDetails(Cbotrailtype.Text, fromDate, toDate)
        End If
    End Sub
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Dim fromDate As Object = Convert.ToDateTime(dtpFrom.Text)
        Dim toDate As Object = Convert.ToDateTime(dtpTo.Text)
        If fromDate > toDate Then
            MsgBox("From Date Must be Less Than To Date", MsgBoxStyle.Information, "Date Selection")
            ' A bad range resets From to To and skips the load.
            dtpFrom.Value = dtpTo.Value
        Else
            AuditDetails(Cbotrailtype.Text, fromDate, toDate)
        End If
    End Sub
    Private Sub AuditTrail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting SelectedIndex from code does not raise SelectionChangeCommitted, so no load runs
        ' at startup and the report is refreshed with an empty table.
        Cbotrailtype.SelectedIndex = 0
        list.loademployees(cboEmployee)
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnget_Click(sender As Object, e As EventArgs) Handles btnget.Click
        AuditDetails(Cbotrailtype.Text, dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub

    Private Sub Cbotrailtype_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cbotrailtype.SelectedIndexChanged

    End Sub

    Private Sub cboEmployee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEmployee.SelectedIndexChanged

    End Sub

    Private Sub cboEmployee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboEmployee.SelectionChangeCommitted
        ' The cast assumes every combo item is an employee object, as loaded by loademployees; any
        ' other item type throws here.
        empid = CType(cboEmployee.SelectedItem, LansaVex.employee).employeeid
    End Sub

    ''' <summary>
    ''' Clears the employee filter back to 0 and refills the combo; the data already shown is not
    ''' reloaded until the next load.
    ''' </summary>
    Private Sub lnkEmpRefresh_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkEmpRefresh.LinkClicked
        empid = 0
        list.loademployees(cboEmployee)


    End Sub
End Class
