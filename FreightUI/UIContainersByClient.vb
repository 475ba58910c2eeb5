' Builds a set of management reports on containers per client for a chosen date range. A click on
' the report button first fills the header tables (company details, a title row and the chosen
' dates). It then runs one MySQL stored procedure per report section into typed DataSet tables and
' refreshes two report viewers. All fills share one MySqlDataAdapter whose SelectCommand is
' replaced on each call, along with the qry field set by the radio buttons and the two date
' pickers, which a preset combo can set in one step. Each fill clears its table first and discards
' any exception, so a failed section is left empty or partly filled.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIContainersByClient
    ''' <summary>
    ''' Connection helper. Each fill calls its connect again, uses its _cn, and closes that
    ''' connection in its own Finally block, so no connection stays open between fills.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Reassigned from the pickers at the start of every fill using .Date, so no time of day
    ''' reaches the stored procedures; a picker showing 15 March 14:30 sends 15 March 00:00.
    ''' </summary>
    Dim datefrom, dateto As Date
    Dim lb As New loadsticombos
    ''' <summary>
    ''' Passed as pQuery to the container procedures to choose which date they filter on. It starts
    ''' as "DateCleared" and the rbDateCleared handler switches it between that and "ETA".
    ''' </summary>
    Dim qry As String = "DateCleared"

    ''' <summary>
    ''' The header tables and every data table are filled synchronously before the two RefreshReport
    ''' calls, so the viewers render only once all of their data is in place.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        companydetails()
        Title()
        ClientDates()

        ' Each of these calls replaces MySqlDataAdapter1.SelectCommand before filling, so they
        ' rely on running one after another.
        fillDT30()
        fillDT5()
        fillDTClientTotal()
        fillDTAllClient()
        fillDTMonth()
        fillDTQuarter()
        fillDTClientVessel()

        Me.ReportViewer3.RefreshReport()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Runs mgtrptSelectContainersByClients30 for the picked range and date basis into
    ''' dtClearedByClientTotal30. The other synchronous fill methods below follow this same pattern,
    ''' each with its own procedure and table.
    ''' </summary>
    Public Sub fillDT30()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        ' Fill adds rows to whatever the table already holds, so clearing first stops a second
        ' click from stacking its results onto the first run.
        Me.dsManagement.dtClearedByClientTotal30.Clear()

        Try
            ' When connect does not return True, the command is never run and the table stays
            ' empty from the Clear above.
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients30"
                    .CommandType = CommandType.StoredProcedure
                    ' Parameter names must match the stored procedure's parameters. AddWithValue
                    ' infers each parameter's type from the value passed.
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                ' The shared adapter runs whatever SelectCommand it holds, so this assignment must
                ' come before Fill.
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClientTotal30)
            End If

        Catch ex As Exception

        Finally
            ' When connect failed, Connection was never assigned, and this check keeps the Finally
            ' block from throwing. Disposing a command does not close its connection, which is why
            ' Close is called explicitly.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills dtClearedByDept from mgtrptSelectContainersByDeptName, using the same range and pQuery
    ''' as the client sections.
    ''' </summary>
    Public Sub fillDTDept()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByDept.Clear()

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByDeptName"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByDept)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills dtClearedByMonth from mgtrptSelectContainersByMonth. This method does no aggregation
    ''' itself; the table receives whatever rows the procedure returns.
    ''' </summary>
    Public Sub fillDTMonth()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByMonth.Clear()

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByMonth"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByMonth)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills dtClearedByClient5 from mgtrptSelectContainersByClients5 with the same three
    ''' parameters as the other client sections.
    ''' </summary>
    Public Sub fillDT5()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByClient5.Clear()

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients5"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClient5)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills dtClearedByClientTotal from mgtrptSelectContainersByClientsTotal for the current range
    ''' and date basis.
    ''' </summary>
    Public Sub fillDTClientTotal()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByClientTotal.Clear()

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClientsTotal"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClientTotal)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills dtVesselClient from mgtrptSelectVesselByClients. Like the others, it rereads the
    ''' pickers and qry, so it sees any change made since the previous fill.
    ''' </summary>
    Public Sub fillDTClientVessel()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtVesselClient.Clear()

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectVesselByClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtVesselClient)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Turns a preset label in cboClientDate into a from/to pair on the two pickers. Labels are
    ''' matched by exact text, so an unmatched label leaves the pickers unchanged.
    ''' SelectionChangeCommitted fires only for user picks, so setting the combo from code does not
    ''' move the dates.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Try
            Dim month, day, daysinmonth, year As Integer
            Dim startMonthDate, endMonthDate As Date

            If cboClientDate.Text = "Today" Then
                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date

            ElseIf cboClientDate.Text = "This month" Then
                '//first day of the month
                day = 1
                ' DaysInMonth accounts for month length and leap years; for February 2024 it gives
                ' 29, so the range ends on 29 February.
                daysinmonth = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                'provide you start and end dates of this month
                startMonthDate = New DateTime(Now.Year, Now.Month, 1)
                endMonthDate = New DateTime(Now.Year, Now.Month, daysinmonth)
                dtpCFromDate.Value = startMonthDate
                dtpCToDate.Value = endMonthDate
            ElseIf cboClientDate.Text = "This month to date" Then
                '//first day of the month
                day = 1
                daysinmonth = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                'provide you start and end dates of this month
                startMonthDate = New DateTime(Now.Year, Now.Month, 1)
                ' The end date is today rather than the month's last day. daysinmonth is computed
                ' but not used in this branch.
                endMonthDate = Date.Today
                dtpCFromDate.Value = startMonthDate
                dtpCToDate.Value = endMonthDate

            ElseIf cboClientDate.Text = "Yesterday" Then
                ' Subtracting one tick from today's midnight gives 23:59:59.9999999 on the
                ' previous day. The fills take .Date, so the procedures receive yesterday's date.
                Dim ts As New TimeSpan(1)
                Dim yesterday As DateTime = Now().Date.Subtract(ts)
                dtpCFromDate.Value = yesterday
                dtpCToDate.Value = yesterday

            ElseIf cboClientDate.Text = "Last month" Then
                '//first day of the month
                day = 1
                ' In January, Now.Month - 1 is 0, so month becomes 12 and year the previous year,
                ' giving 1 to 31 December of last year.
                month = Now.Month - 1  '  set to prior month
                If month = 0 Then          '  special case of Dec
                    month = 12      ' set to Dec
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If
                startMonthDate = New DateTime(year, month, 1)
                daysinmonth = System.DateTime.DaysInMonth(year, month)
                endMonthDate = New DateTime(year, month, daysinmonth)
                dtpCFromDate.Value = startMonthDate
                dtpCToDate.Value = endMonthDate

            ElseIf cboClientDate.Text = "Next month" Then
                '//first day of the month
                day = 1
                ' In December, 12 + 1 = 13 wraps to 1 with year + 1, giving 1 to 31 January of
                ' next year.
                month = Now.Month + 1  '  set to next month
                If month > 12 Then ' change to next year
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                startMonthDate = New DateTime(year, month, 1)
                daysinmonth = System.DateTime.DaysInMonth(year, month)
                endMonthDate = New DateTime(year, month, daysinmonth)
                dtpCFromDate.Value = startMonthDate
                dtpCToDate.Value = endMonthDate

            ElseIf cboClientDate.Text = "Next two months" Then
                '//first day of the month
                day = 1
                ' The range runs from the first of next month to the last day of the month after
                ' next. In November, 11 + 2 = 13 wraps to January of next year, giving 1 December
                ' to 31 January.
                month = Now.Month + 2  '  set to the month after next
                If month > 12 Then ' change to next year
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                ' AddMonths(1) handles its own year rollover, so in December this yields 1 January
                ' of next year.
                startMonthDate = New DateTime(Now.Year, Now.Month, 1).AddMonths(1)
                daysinmonth = System.DateTime.DaysInMonth(year, month)
                endMonthDate = New DateTime(year, month, daysinmonth)
                dtpCFromDate.Value = startMonthDate
                dtpCToDate.Value = endMonthDate

            ElseIf cboClientDate.Text = "This year" Then
                ' The fixed calendar ranges below need no month-length lookup because their end
                ' days never change.
                dtpCFromDate.Value = New DateTime(Now.Year, 1, 1)
                dtpCToDate.Value = New DateTime(Now.Year, 12, 31)

            ElseIf cboClientDate.Text = "Last year" Then
                dtpCFromDate.Value = New DateTime(Now.Year - 1, 1, 1)
                dtpCToDate.Value = New DateTime(Now.Year - 1, 12, 31)

            ElseIf cboClientDate.Text = "1st half year" Then
                dtpCFromDate.Value = New DateTime(Now.Year, 1, 1)
                dtpCToDate.Value = New DateTime(Now.Year, 6, 30)

            ElseIf cboClientDate.Text = "2nd half year" Then
                dtpCFromDate.Value = New DateTime(Now.Year, 7, 1)
                dtpCToDate.Value = New DateTime(Now.Year, 12, 31)

            ElseIf cboClientDate.Text = "1st nine months" Then
                dtpCFromDate.Value = New DateTime(Now.Year, 1, 1)
                dtpCToDate.Value = New DateTime(Now.Year, 9, 30)

            ElseIf cboClientDate.Text = "This year to date" Then
                dtpCFromDate.Value = New DateTime(Now.Year, 1, 1)
                dtpCToDate.Value = Date.Today

            ElseIf cboClientDate.Text = "Last year to date" Then
                dtpCFromDate.Value = New DateTime(Now.Year - 1, 1, 1)
                ' AddYears keeps the day where it exists and clamps it otherwise, so on 29
                ' February the end date is 28 February of the previous year.
                dtpCToDate.Value = Date.Today.AddYears(-1)

            ElseIf cboClientDate.Text = "First Quarter" Then
                dtpCFromDate.Value = New DateTime(Now.Year, 1, 1)
                dtpCToDate.Value = New DateTime(Now.Year, 3, 31)

            ElseIf cboClientDate.Text = "Second Quarter" Then
                dtpCFromDate.Value = New DateTime(Now.Year, 4, 1)
                dtpCToDate.Value = New DateTime(Now.Year, 6, 30)

            ElseIf cboClientDate.Text = "Third Quarter" Then
                dtpCFromDate.Value = New DateTime(Now.Year, 7, 1)
                dtpCToDate.Value = New DateTime(Now.Year, 9, 30)
            ElseIf cboClientDate.Text = "Fourth Quarter" Then
                dtpCFromDate.Value = New DateTime(Now.Year, 10, 1)
                dtpCToDate.Value = New DateTime(Now.Year, 12, 31)
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the companydetails table as plain SQL text for the report header, through the same
    ''' shared adapter as the data fills.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlCommand

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.dsFreight.dtCompanyDetails.Clear()
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Writes a single row holding the picker dates into dtDates so the reports can print the
    ''' range. Clearing first keeps it to one row per run.
    ''' </summary>
    Sub ClientDates()
        Me.dsInvoice.dtDates.Clear()
        Try
            Dim cln As DataColumn = Me.dsInvoice.Tables("dtDates").Columns.Item(0)
            Dim row As DataRow
            row = Me.dsInvoice.Tables("dtDates").NewRow()  'this will generate a new datarow
            row("datefrom") = Me.dtpCFromDate.Value.Date
            row("dateto") = Me.dtpCToDate.Value.Date
            ' The row's values are only stored once Rows.Add attaches it to the table; NewRow
            ' alone leaves it detached.
            Me.dsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Builds the one-row dtTitle from the radio buttons. If both read as checked, the second check
    ''' wins; if neither does, the title is an empty string.
    ''' </summary>
    Sub Title()
        Dim strTitle As String = ""
        Me.DsReports.dtTitle.Clear()
        Try
            Dim cln As DataColumn = Me.DsReports.Tables("dtTitle").Columns.Item(0)
            Dim row As DataRow
            row = Me.DsReports.Tables("dtTitle").NewRow()  'this will generate a new datarow
            If rbDateCleared.Checked = True Then strTitle = "BY DATE CLEARED"
            If rbDateReceived.Checked = True Then strTitle = "BY DATE RECEIVED"

            row("Title") = strTitle
            Me.DsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when the button is checked and when it is unchecked. Whenever
    ''' rbDateCleared is not checked, qry becomes "ETA".
    ''' </summary>
    Private Sub rbDateCleared_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDateCleared.CheckedChanged
        If rbDateCleared.Checked = True Then
            qry = "DateCleared"
        Else
            qry = "ETA"
        End If
    End Sub

    Private Sub UIContainersByClient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cboClientDate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClientDate.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Being an Async Sub, this cannot be awaited by a caller, and control returns to the caller at
    ''' the Await. The Finally block that closes the connection runs only after FillAsync completes.
    ''' This fill passes only the two dates, with no pQuery, under the names pDatefrom and pDateto.
    ''' </summary>
    Public Async Sub fillDTOpStaffTUEs()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.DsDashBoard.dtOperationStaffYear.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectOperationStaffTUEsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDatefrom", datefrom)
                    .Parameters.AddWithValue("pDateto", dateto)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' The table was cleared before the Await, so until FillAsync finishes, anything bound
            ' to dtOperationStaffYear sees it empty.
            Await Me.MySqlDataAdapter1.FillAsync(Me.DsDashBoard.dtOperationStaffYear)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same async pattern as fillDTOpStaffTUEs, filling dtShiplineStaff from
    ''' mgtrptShippinglineReleaseStaffTUEsByPeriod with dates only.
    ''' </summary>
    Public Async Sub fillDTShipLineStaffTUEs()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.DsDashBoard.dtShiplineStaff.Clear()

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptShippinglineReleaseStaffTUEsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDatefrom", datefrom)
                    .Parameters.AddWithValue("pDateto", dateto)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Await Me.MySqlDataAdapter1.FillAsync(Me.DsDashBoard.dtShiplineStaff)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same async pattern, filling dtCCVRToCleared from mgtCCVRToClearedAverage for the picked
    ''' range.
    ''' </summary>
    Public Async Sub fillDTCCVRToClearedAverages()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.DsDashBoard.dtCCVRToCleared.Clear()

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtCCVRToClearedAverage"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDatefrom", datefrom)
                    .Parameters.AddWithValue("pDateto", dateto)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Await Me.MySqlDataAdapter1.FillAsync(Me.DsDashBoard.dtCCVRToCleared)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtClearedByQuarter from mgtrptSelectContainersByQuarter. The quarters come from the
    ''' procedure's output, not from the quarter presets in the combo.
    ''' </summary>
    Public Sub fillDTQuarter()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByQuarter.Clear()

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByQuarter"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByQuarter)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills dtClearedByClient from mgtrptSelectContainersByClients for the range and date basis.
    ''' In the report button's sequence it runs after the per-client totals and before the month
    ''' breakdown.
    ''' </summary>
    Public Sub fillDTAllClient()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByClient.Clear()

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClient)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
End Class
