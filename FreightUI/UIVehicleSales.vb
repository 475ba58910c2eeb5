' Builds a vehicle sales and expense report from MySQL stored procedures, filtered by a date range
' and by either a reference number or a vehicle number. report() first writes the chosen range
' into dsInvoice.dtDates. It then runs a series of loaders and refreshes the four report viewers.
' Each loader clears its DataTable, opens the shared connection through mycon, fills the table
' through the shared MySqlDataAdapter1, and closes the connection in Finally. The date preset
' combo sets both pickers and then fires btnReport, so every preset ends in a full reload.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIVehicleSales
    ''' <summary>
    ''' Connection wrapper shared by every loader. connect must return True before _cn is used, and
    ''' each loader closes the connection again, so the next loader has to reopen it.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Fills cboCarNumber with vehicle numbers, both when the form loads and whenever the combo is
    ''' clicked.
    ''' </summary>
    Dim cb As New loadsticombos
    ''' <summary>
    ''' Loads the vehicle list before any report is run. ReportViewer4 is refreshed with whatever
    ''' its dataset already holds, which is empty until report() has run.
    ''' </summary>
    Private Sub UICustomerSales_Load(sender As Object, e As EventArgs) Handles Me.Load
        cb.loadCarNumbers(cboCarNumber)
        Me.ReportViewer4.RefreshReport()
    End Sub
    ''' <summary>
    ''' Fills dtCustomerExpenses from selectCarNumberExpenses. Any exception is swallowed, so a
    ''' failed query leaves the table empty or partly filled with no message to the user.
    ''' </summary>
    Public Sub loadexpensesstatement()

        Dim cmd As New MySqlCommand

        Try

            ' Cleared before connecting, so a failed connection or query shows no rows instead of
            ' the previous run's rows.
            dsReports.dtCustomerExpenses.Clear()

            ' When connect returns False, no command is built, cmd.Connection stays Nothing, and
            ' the Finally block only disposes the command.
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectCarNumberExpenses"
                    .CommandType = CommandType.StoredProcedure

                    ' Value.Date drops the time of day, so the procedure receives both bounds at
                    ' midnight.
                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)
                    ' Both filters are always sent, even when empty. The TextChanged handlers at
                    ' the end of the class keep at most one of them non-empty.
                    .Parameters.AddWithValue("pRefNo", txtRefNo.Text)
                    .Parameters.AddWithValue("pVehicleNo", cboCarNumber.Text)


                End With

                ' The adapter is shared by all loaders and its SelectCommand is replaced on each
                ' call, so the loaders must run one after another.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtCustomerExpenses)
            End If

        Catch ex As Exception

        Finally
            ' Closing here undoes the open done by mycon.connect; the command is disposed whether
            ' or not a connection was made.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Stores the selected range as the single row of dtDates. The table is cleared first, so
    ''' repeated runs never leave more than one row.
    ''' </summary>
    Public Sub Dates()

        Try

            dsInvoice.dtDates.Clear()

            Dim FromColumn As DataColumn = dsInvoice.Tables("dtDates").Columns(0)

            Dim FromRow As DataRow

            ' NewRow only gives the row the table's columns; the row is not part of the table
            ' until Rows.Add below.
            FromRow = dsInvoice.Tables("dtDates").NewRow()

            FromRow("datefrom") = dtpfrom.Value.Date
            FromRow("dateto") = dtpto.Value.Date

            dsInvoice.dtDates.Rows.Add(FromRow)

        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as loadexpensesstatement, filling dtCustomerSales from
    ''' selectSalesbySaledateCarNumber.
    ''' </summary>
    Public Sub loadstatement()

        Dim cmd As New MySqlCommand

        Try

            dsReports.dtCustomerSales.Clear()

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectSalesbySaledateCarNumber"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)
                    .Parameters.AddWithValue("pRefNo", txtRefNo.Text)
                    .Parameters.AddWithValue("pVehicleNo", cboCarNumber.Text)


                End With

                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtCustomerSales)
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern, filling dtTransportSales from selectSaleCarNumber.
    ''' </summary>
    Public Sub loadTransportSales()

        Dim cmd As New MySqlCommand

        Try

            dsReports.dtTransportSales.Clear()

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectSaleCarNumber"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)
                    .Parameters.AddWithValue("pRefNo", txtRefNo.Text)
                    .Parameters.AddWithValue("pVehicleNo", cboCarNumber.Text)

                End With

                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtTransportSales)
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern, filling dtTransportCustomerProfit from selectTransportCarNumberProfit.
    ''' </summary>
    Public Sub loadVehicleProfit()

        Dim cmd As New MySqlCommand

        Try

            dsReports.dtTransportCustomerProfit.Clear()

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTransportCarNumberProfit"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)
                    .Parameters.AddWithValue("pRefNo", txtRefNo.Text)
                    .Parameters.AddWithValue("pVehicleNo", cboCarNumber.Text)


                End With

                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtTransportCustomerProfit)
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern, filling dtVehicleExpenses from selectVehicleExpensesDetail.
    ''' </summary>
    Public Sub loadVehicleExpenseDetail()

        Dim cmd As New MySqlCommand

        Try

            dsReports.dtVehicleExpenses.Clear()

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectVehicleExpensesDetail"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)
                    .Parameters.AddWithValue("pRefNo", txtRefNo.Text)
                    .Parameters.AddWithValue("pVehicleNo", cboCarNumber.Text)


                End With

                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtVehicleExpenses)
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern, filling dtVehicleExpenseSummary from selectVehicleExpensesSummary.
    ''' </summary>
    Public Sub loadVehicleExpenseSummary()

        Dim cmd As New MySqlCommand

        Try

            dsReports.dtVehicleExpenseSummary.Clear()

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectVehicleExpensesSummary"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)
                    .Parameters.AddWithValue("pRefNo", txtRefNo.Text)
                    .Parameters.AddWithValue("pVehicleNo", cboCarNumber.Text)


                End With

                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtVehicleExpenseSummary)
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Also reached through PerformClick from the date preset combo.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        report()
    End Sub
    ''' <summary>
    ''' Turns a preset label into a from/to range and runs the report. Text that matches no branch
    ''' leaves the pickers unchanged and loads nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted

        Dim MonthCode As Integer
        Dim startDate As DateTime
        Dim endDate As DateTime
        Dim firstday As Integer
        Dim daysinmonth As Integer

        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This month" Then
            firstday = 1
            daysinmonth = Date.DaysInMonth(Now.Year, Now.Month)
            startDate = New Date(Now.Year, Now.Month, 1)
            ' DaysInMonth gives the last day of the month; for a February in a leap year it
            ' returns 29, so the range is 1 to 29 February.
            endDate = New Date(Now.Year, Now.Month, daysinmonth)

            dtpfrom.Value = startDate
            dtpto.Value = endDate
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This month to date" Then
            firstday = 1
            daysinmonth = Date.DaysInMonth(Now.Year, Now.Month)
            startDate = New Date(Now.Year, Now.Month, 1)
            endDate = Date.Today

            dtpfrom.Value = startDate
            dtpto.Value = endDate
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is a single tick, so startDate is the last instant of the previous day.
            ' The pickers show yesterday, and the loaders' .Date sends yesterday at midnight.
            Dim x As New TimeSpan(1)
            startDate = Now.Date.Subtract(x)
            dtpfrom.Value = startDate
            dtpto.Value = startDate
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last month" Then
            Dim year As Int32

            firstday = 1
            ' In January, Now.Month - 1 is 0, so the month wraps to 12 and the year steps back. In
            ' January of year Y the range becomes 1 to 31 December of Y-1.
            MonthCode = Now.Month - 1
            If MonthCode = 0 Then
                MonthCode = 12
                year = Now.Year - 1
            Else
                year = Now.Year
            End If
            startDate = New Date(year, MonthCode, 1)
            daysinmonth = Date.DaysInMonth(year, MonthCode)
            endDate = New Date(year, MonthCode, daysinmonth)

            dtpfrom.Value = startDate
            dtpto.Value = endDate
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year" Then
            startDate = New Date(Now.Year, 1, 1)
            endDate = New Date(Now.Year, 12, 31)
            dtpfrom.Value = startDate
            dtpto.Value = endDate
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year" Then
            startDate = New Date(Now.Year - 1, 1, 1)
            endDate = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = startDate
            dtpto.Value = endDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            startDate = New Date(Now.Year, 1, 1)
            endDate = Date.Today
            dtpfrom.Value = startDate
            dtpto.Value = endDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            startDate = New Date(Now.Year - 1, 1, 1)
            ' Ends on the same calendar day one year earlier. AddYears maps 29 February to 28
            ' February in a non-leap year.
            endDate = Date.Today.AddYears(-1)
            dtpfrom.Value = startDate
            dtpto.Value = endDate
            btnReport.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Keeps the end date from falling before the start date by pulling it forward. This runs only
    ''' when the calendar drop-down closes, not on typed edits.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of the handler above: an end date earlier than the start date pulls the start date
    ''' back to match.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' A refresh requested from ReportViewer1 reloads every dataset through report(), not only that
    ''' viewer's data.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub
    ''' <summary>
    ''' Dates() and the loaders run before any RefreshReport, so the viewers render freshly filled
    ''' tables. Each loader reuses the same adapter and reopens the connection.
    ''' </summary>
    Private Sub report()
        Dates()
        loadTransportSales()
        loadstatement()
        loadexpensesstatement()
        loadVehicleExpenseDetail()
        loadVehicleExpenseSummary()
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer2.RefreshReport()
        Me.ReportViewer3.RefreshReport()
        Me.ReportViewer4.RefreshReport()
    End Sub
    ''' <summary>
    ''' Reloads the vehicle list on each click, so vehicles added elsewhere appear without reopening
    ''' the form.
    ''' </summary>
    Private Sub cboCarNumber_Click(sender As Object, e As EventArgs) Handles cboCarNumber.Click
        Call cb.loadCarNumbers(cboCarNumber)
    End Sub
    Private Sub txtRefNo_TextChanged(sender As Object, e As EventArgs) Handles txtRefNo.TextChanged
        ' A non-empty reference clears the vehicle number.
        If txtRefNo.Text <> "" Then cboCarNumber.Text = ""
    End Sub
    ''' <summary>
    ''' Mirror of the reference-number rule. Blanking one field fires the other's TextChanged, but
    ''' an empty value clears nothing, so the two handlers do not loop.
    ''' </summary>
    Private Sub cboCarNumber_TextChanged(sender As Object, e As EventArgs) Handles cboCarNumber.TextChanged
        If cboCarNumber.Text <> "" Then txtRefNo.Text = ""
    End Sub
End Class
