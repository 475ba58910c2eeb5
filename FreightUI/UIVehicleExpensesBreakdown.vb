' Builds a vehicle expenses report for a chosen date range. The range is set either by a preset in
' the combo box or by the two date pickers, whose close-up handlers keep the start no later than
' the end. On refresh, report writes the range as the single row of the dates table and fills the
' car-number expenses table from a stored procedure using the same range. Only after both tables
' are filled does it redraw the report viewer.
Imports MySql.Data.MySqlClient
Public Class UIVehicleExpensesBreakdown
    Dim mycon As New LansaVex.conn

    Sub Dates()
        ' Clearing first keeps dtDates at exactly one row, so the report only ever sees the
        ' current range. Any error while adding the row is swallowed without a message.
        dsInvoice.dtDates.Clear()

        Try
            Dim idate = dsInvoice.Tables("dtDates").Columns(0)
            Dim newDates = dsInvoice.Tables("dtDates").NewRow()
            ' .Date drops the time part, so both stored bounds fall at midnight of the picked
            ' days.
            newDates("datefrom") = dtpFdatefrom.Value.Date
            newDates("dateto") = dtpFdateto.Value.Date
            dsInvoice.dtDates.Rows.Add(newDates)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    Sub fillDTCarNums()
        Dim MySqlCommand1 As New MySqlCommand
        Try
            ' Cleared before filling so rows from an earlier range never mix with the new ones. If
            ' connect returns False, the table stays empty and no message is shown.
            dsPettyCash.dtExpensesCarNumbers.Clear()

            If mycon.connect() = True Then
                With MySqlCommand1
                    .Connection = mycon._cn
                    .CommandText = "rptTotalVehicleExpenses"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter names must match those declared by the stored procedure; both
                    ' values are date-only, like the ones in dtDates.
                    .Parameters.AddWithValue("pdate1", dtpFdatefrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpFdateto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = MySqlCommand1
                MySqlDataAdapter1.Fill(dsPettyCash.dtExpensesCarNumbers)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Vehicle Expenses")
        Finally
            ' Runs whether or not the fill succeeded, so the connection is closed even after an
            ' error.
            If MySqlCommand1.Connection IsNot Nothing Then
                If MySqlCommand1.Connection IsNot Nothing Then MySqlCommand1.Connection.Close()
            End If
            MySqlCommand1.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Order matters: both tables must hold the new range's data before RefreshReport redraws the
    ''' viewer.
    ''' </summary>
    Private Sub report()
        Dates()
        fillDTCarNums()

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub cboFDates_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboFDates.SelectionChangeCommitted
        Try
            Dim selDate As Integer
            Dim firstDay As Date
            Dim lastDay As Date
            Dim numberOfDays As Integer

            ' Text that matches no preset leaves both pickers unchanged, and any exception here is
            ' swallowed silently.
            If cboFDates.Text = "Today" Then
                dtpFdatefrom.Value = Now.Date
                dtpFdateto.Value = Now.Date
            ElseIf cboFDates.Text = "This month" Then
                selDate = 1
                ' DaysInMonth gives the last day; in February 2024 it returns 29, so the range is
                ' 2024-02-01 to 2024-02-29.
                numberOfDays = Date.DaysInMonth(Now.Year, Now.Month)
                firstDay = New Date(Now.Year, Now.Month, selDate)
                lastDay = New Date(Now.Year, Now.Month, numberOfDays)
                dtpFdatefrom.Value = firstDay
                dtpFdateto.Value = lastDay
            ElseIf cboFDates.Text = "This month to date" Then
                selDate = 1
                numberOfDays = Date.DaysInMonth(Now.Year, Now.Month)
                firstDay = New Date(Now.Year, Now.Month, selDate)
                lastDay = Date.Today
                dtpFdatefrom.Value = firstDay
                dtpFdateto.Value = lastDay
            ElseIf cboFDates.Text = "Yesterday" Then
                ' TimeSpan(1) is a single tick, so subtracting it from today's midnight lands late
                ' on the previous day. The later .Date calls then treat it as yesterday.
                Dim s As New TimeSpan(1)
                firstDay = Now.Date.Subtract(s)
                dtpFdatefrom.Value = firstDay
                dtpFdateto.Value = firstDay

            ElseIf cboFDates.Text = "Last month" Then
                Dim month As Integer

                selDate = 1
                ' In January, month becomes 0 and is wrapped to December of the previous year. For
                ' example, January 2025 gives 2024-12-01 to 2024-12-31.
                month = Now.Month - 1
                Dim year As Integer
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If
                firstDay = New Date(year, month, selDate)
                numberOfDays = Date.DaysInMonth(year, month)
                lastDay = New Date(year, month, numberOfDays)
                dtpFdatefrom.Value = firstDay
                dtpFdateto.Value = lastDay
            ElseIf cboFDates.Text = "Next month" Then
                Dim month As Integer

                selDate = 1
                month = Now.Month + 1
                Dim year As Integer
                ' In December, 13 wraps to January of the next year.
                If month > 12 Then
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                firstDay = New Date(year, month, selDate)
                numberOfDays = Date.DaysInMonth(year, month)
                lastDay = New Date(year, month, numberOfDays)
                dtpFdatefrom.Value = firstDay
                dtpFdateto.Value = lastDay
            ElseIf cboFDates.Text = "Next two months" Then
                Dim month As Integer

                selDate = 1
                month = Now.Month + 2
                Dim year As Integer
                If month > 12 Then
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                ' The start is the first of next month and the end is the last day of the month
                ' two ahead. In November 2024, month 13 becomes January 2025, so the range is
                ' 2024-12-01 to 2025-01-31.
                firstDay = New Date(Now.Year, Now.Month, selDate).AddMonths(1)
                numberOfDays = Date.DaysInMonth(year, month)
                lastDay = New Date(year, month, numberOfDays)
                dtpFdatefrom.Value = firstDay
                dtpFdateto.Value = lastDay
            ElseIf cboFDates.Text = "This year" Then
                firstDay = New Date(Now.Year, 1, 1)
                lastDay = New Date(Now.Year, 12, 31)
                dtpFdatefrom.Value = firstDay
                dtpFdateto.Value = lastDay
            ElseIf cboFDates.Text = "Last year" Then
                firstDay = New Date(Now.Year - 1, 1, 1)
                lastDay = New Date(Now.Year - 1, 12, 31)
                dtpFdatefrom.Value = firstDay
                dtpFdateto.Value = lastDay
            ElseIf cboFDates.Text = "This year to date" Then
                firstDay = New Date(Now.Year, 1, 1)
                lastDay = Date.Today
                dtpFdatefrom.Value = firstDay
                dtpFdateto.Value = lastDay
            ElseIf cboFDates.Text = "Last year to date" Then
                firstDay = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) on 29 February gives 28 February of the previous year.
                lastDay = Date.Today.AddYears(-1)
                dtpFdatefrom.Value = firstDay
                dtpFdateto.Value = lastDay
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpFFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFdatefrom.CloseUp
        Try
            ' If the new start is after the end, the end moves up to the start, so the range is
            ' never reversed.
            If dtpFdateto.Value < dtpFdatefrom.Value Then
                dtpFdateto.Value = dtpFdatefrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpFTo_CloseUp(sender As Object, e As EventArgs) Handles dtpFdateto.CloseUp
        Try
            ' If the new end is before the start, the start moves down to match it.
            If dtpFdateto.Value < dtpFdatefrom.Value Then
                dtpFdatefrom.Value = dtpFdateto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        report()
    End Sub
End Class
