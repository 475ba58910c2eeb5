' A date-range form for HR reports. The user picks a range with the two date pickers, or picks a
' preset in the combo box, which sets the pickers and clicks OK itself. OK writes the range as one
' row into dsInvoice.dtDates. It then fills dsHr.dtEmployeesOnLeave from a stored procedure using
' the same range and refreshes both report viewers. Because of this, both datasets always reflect
' the pickers as they were at the last OK.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIHRREportByDate
    ''' <summary>
    ''' Supplies the MySQL connection through connect and _cn; SalaryDetails closes it after each
    ''' fill.
    ''' </summary>
    Dim mycon As New conn

    Private Sub UIHRREportByDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Keeps dtDates at exactly one row, holding the picked range with the time of day removed. Any
    ''' error is swallowed, which leaves the table cleared.
    ''' </summary>
    Sub Dates()
        Try
            ' Clearing first stops repeated clicks from piling up old ranges in the table.
            dsInvoice.dtDates.Clear()
            Dim column As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim RRow As DataRow = dsInvoice.Tables("dtDates").NewRow
            RRow("datefrom") = Me.dtpDateFrom.Value.Date
            RRow("dateto") = Me.dtpDateTo.Value.Date
            dsInvoice.dtDates.Rows.Add(RRow)
        Catch ex As Exception

        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Clearing before the query means a failed or skipped query leaves the table empty rather than
    ''' showing the previous range's rows.
    ''' </summary>
    Private Sub SalaryDetails()
        Dim com As New MySqlCommand
        dsHr.dtEmployeesOnLeave.Clear()
        Try
            ' If connect returns False, nothing is queried and no message is shown.
            If mycon.connect = True Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "SelectHRReportByDate"
                    .CommandType = Data.CommandType.StoredProcedure
                    ' These parameter names must match the stored procedure's parameter names.
                    ' Passing .Date sends midnight, so the range is compared by whole days.
                    .Parameters.AddWithValue("pDatefrom", Me.dtpDateFrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", Me.dtpDateTo.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = com
                MySqlDataAdapter1.Fill(dsHr.dtEmployeesOnLeave)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The connection is only set when connect succeeded; this check keeps the Finally
            ' block from failing when it did not.
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Dates runs before SalaryDetails, and both run before the refreshes, so each viewer renders
    ''' freshly filled tables.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dates()
        SalaryDetails()
        ReportViewer5.RefreshReport()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Each preset writes both pickers and then calls PerformClick, so it follows the same path as
    ''' a manual OK. Text that matches no branch changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate1.SelectionChangeCommitted
        Try
            Dim LastDayMonth As Integer, Firstday As Integer
            Dim ThisStartDate As Date, ThisEndDate As Date
            If Me.cboDate1.Text = "Today" Then
                Me.dtpDateFrom.Value = Now.Date
                Me.dtpDateTo.Value = Now.Date
                btnOK.PerformClick()
            ElseIf Me.cboDate1.Text = "This month" Then
                FirstDay = 1
                ' DaysInMonth takes leap years into account; for example, February in a leap year
                ' gives 29, so the range ends on the 29th.
                LastDayMonth = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                ThisStartDate = New Date(Now.Year, Now.Month, 1)
                ThisEndDate = New Date(Now.Year, Now.Month, LastDayMonth)
                Me.dtpDateFrom.Value = ThisStartDate
                Me.dtpDateTo.Value = ThisEndDate
                btnOK.PerformClick()
            ElseIf Me.cboDate1.Text = "This month to date" Then
                FirstDay = 1
                LastDayMonth = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                ThisStartDate = New Date(Now.Year, Now.Month, 1)
                ThisEndDate = Date.Today
                Me.dtpDateFrom.Value = ThisStartDate
                Me.dtpDateTo.Value = ThisEndDate
                btnOK.PerformClick()
            ElseIf Me.cboDate1.Text = "Yesterday" Then
                Dim TimeSpan = New TimeSpan(1)
                ThisStartDate = Now.Date.Subtract(TimeSpan)
                Me.dtpDateFrom.Value = ThisStartDate
                Me.dtpDateTo.Value = ThisStartDate
                btnOK.PerformClick()
            ElseIf Me.cboDate1.Text = "Last month" Then
                FirstDay = 1
                Dim ThisMonth As Integer = Now.Month - 1
                Dim ThisYear As Integer
                ' In January, Month - 1 gives 0, so the range wraps to 1 to 31 December of the
                ' previous year.
                If ThisMonth = 0 Then
                    ThisMonth = 12
                    ThisYear = Now.Year - 1
                Else
                    ThisYear = Now.Year
                End If
                ThisStartDate = New Date(ThisYear, ThisMonth, 1)
                LastDayMonth = System.DateTime.DaysInMonth(ThisYear, ThisMonth)
                ThisEndDate = New Date(ThisYear, ThisMonth, LastDayMonth)

                Me.dtpDateFrom.Value = ThisStartDate
                Me.dtpDateTo.Value = ThisEndDate
                btnOK.PerformClick()
            ElseIf Me.cboDate1.Text = "Next month" Then
                FirstDay = 1
                Dim ThisMonth As Integer = Now.Month + 1
                Dim ThisYear As Integer
                ' In December, Month + 1 gives 13, so the range wraps to January of the next year.
                If ThisMonth = 13 Then
                    ThisMonth = 1
                    ThisYear = Now.Year + 1
                Else
                    ThisYear = Now.Year
                End If
                ThisStartDate = New Date(ThisYear, ThisMonth, 1)
                LastDayMonth = System.DateTime.DaysInMonth(ThisYear, ThisMonth)
                ThisEndDate = New Date(ThisYear, ThisMonth, LastDayMonth)

                Me.dtpDateFrom.Value = ThisStartDate
                Me.dtpDateTo.Value = ThisEndDate
                btnOK.PerformClick()
            ElseIf Me.cboDate1.Text = "This year" Then
                ThisStartDate = New Date(Now.Year, 1, 1)
                ThisEndDate = New Date(Now.Year, 12, 31)
                Me.dtpDateFrom.Value = ThisStartDate
                Me.dtpDateTo.Value = ThisEndDate
                btnOK.PerformClick()
            ElseIf Me.cboDate1.Text = "Last year" Then
                ThisStartDate = New Date(Now.Year - 1, 1, 1)
                ThisEndDate = New Date(Now.Year - 1, 12, 31)
                Me.dtpDateFrom.Value = ThisStartDate
                Me.dtpDateTo.Value = ThisEndDate
                btnOK.PerformClick()
            ElseIf Me.cboDate1.Text = "This year to date" Then
                ThisStartDate = New Date(Now.Year, 1, 1)
                ThisEndDate = Date.Today
                Me.dtpDateFrom.Value = ThisStartDate
                Me.dtpDateTo.Value = ThisEndDate
                btnOK.PerformClick()
            ElseIf Me.cboDate1.Text = "Last year to date" Then
                ThisStartDate = New Date(Now.Year - 1, 1, 1)
                ' The end date is today's day and month one year back, which mirrors "This year to
                ' date" for last year.
                ThisEndDate = Date.Today.AddYears(-1)
                Me.dtpDateFrom.Value = ThisStartDate
                Me.dtpDateTo.Value = ThisEndDate
                btnOK.PerformClick()
            ElseIf Me.cboDate1.Text = "This week" Then
                ThisEndDate = Date.Today
                ' DayOfWeek counts from Sunday as 0, so the week runs Sunday to Saturday. For
                ' example, on a Wednesday (3) the start moves back 3 days to Sunday, and the end
                ' is 6 days later, on Saturday.
                ThisStartDate = ThisEndDate.AddDays(-CInt(Date.Today.DayOfWeek))
                ThisEndDate = ThisStartDate.AddDays(6)
                Me.dtpDateFrom.Value = ThisStartDate
                Me.dtpDateTo.Value = ThisEndDate
                btnOK.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
