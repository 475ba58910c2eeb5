' Builds export-container management reports on a form. The user sets a date range, either in two
' pickers or through a preset list, and picks a date basis with radio buttons; the report button
' then loads company details, a title row, a date row and several summary tables, and refreshes
' two report viewers. Every fill method follows one pattern: read both pickers, clear its target
' table, open the shared connection, bind a stored procedure with pdatefrom, pdateto and pQuery to
' the shared adapter, fill, and close the connection in Finally. The qry field, set by the
' date-basis radio button, goes as pQuery to every procedure, so the basis must be chosen before
' the report button is clicked.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports LansaVex


Public Class ExportContainers
    ''' <summary>
    ''' Supplies the connection through connect and _cn; each fill hands it to its own command and
    ''' closes it through that command in Finally.
    ''' </summary>
    Dim mycon As New conn

    ''' <summary>
    ''' Working copies of the picker dates, overwritten at the start of every fill method, so they
    ''' hold whatever range the latest fill read.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    Dim lb As New loadsticombos
    ''' <summary>
    ''' Date basis sent as pQuery to every stored procedure; rbDateCleared_CheckedChanged switches
    ''' it between DateCleared and ETA.
    ''' </summary>
    Dim qry As String = "DateCleared"


    ''' <summary>
    ''' Order matters: company details, title and date rows must be in their tables before the
    ''' viewers refresh. Each fill also replaces the SelectCommand of the one shared
    ''' MySqlDataAdapter1, which works because the fills run one after another here.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        companydetails()
        Title()
        ClientDates()
        ' dtClearedByClient appears as "dtExportClient" in rptExportContainers and as
        ' "dsContainerClient" in rptImportClientSummary, so this one fill feeds both tabs.
        fillDTClientTotal()
        fillDTTotalExport()
        fillDTMonth()
        fillDTQuarter()
        ' Both viewers refresh only after every table is loaded. Each fill reads the pickers
        ' itself, so the range shown from dtDates matches the range the procedures were given.
        Me.ReportViewer3.RefreshReport()
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Reads mgtrptSelectContainersByClients30 into dtClearedByClientTotal30 with the same range
    ''' and qry as the other fills.
    ''' </summary>
    Public Sub fillDT30()

        Dim cmd As New MySqlCommand

        ' Only the date part is sent, so the pickers' time of day is dropped: two pickers set to
        ' the same day pass the same value for both bounds.
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date

        ' Cleared before the Try because Fill adds rows to what is already in the table, so rows
        ' from an earlier run would otherwise stay alongside the new ones.
        dsManagement.dtClearedByClientTotal30.Clear()
        Try
            'Open connection.
            If mycon.connect Then
                'Pass the connection to command object.
                With cmd
                    ' The command borrows mycon's connection; the Finally block closes it again
                    ' through cmd.Connection.
                    .Connection = mycon._cn

                    .CommandText = "mgtrptSelectContainersByClients30"
                    .CommandType = CommandType.StoredProcedure
                    ' AddWithValue infers the MySQL type from the .NET value, so both Dates go as
                    ' dates and qry as a string. The names must match the procedure's parameter
                    ' names exactly.
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)

                End With
                ''Pass the command to adapter

                MySqlDataAdapter1.SelectCommand = cmd

            End If
            ''Fill the dataset with dataadapter
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByClientTotal30)

        Catch ex As Exception

        Finally
            ' The Nothing check covers connect returning False. The command then never got a
            ' connection, and calling Close on Nothing would raise a NullReferenceException.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()

        End Try


    End Sub

    ''' <summary>
    ''' Same pattern, reading mgtrptSelectContainersByDeptName into dtClearedByDept.
    ''' </summary>
    Public Sub fillDTDept()

        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date

        dsManagement.dtClearedByDept.Clear()
        Try
            'Open connection.
            If mycon.connect Then
                'Pass the connection to command object.
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "mgtrptSelectContainersByDeptName"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)

                End With
                ''Pass the command to adapter

                MySqlDataAdapter1.SelectCommand = cmd

            End If
            ''Fill the dataset with dataadapter
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByDept)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()

        End Try


    End Sub

    ''' <summary>
    ''' Loads the by-month export rows used by the report button. Like most fills, it catches
    ''' exceptions and discards them, so a failure shows no message.
    ''' </summary>
    Public Sub fillDTMonth()

        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date

        dsManagement.dtClearedByMonth.Clear()
        Try
            'Open connection.
            If mycon.connect Then
                'Pass the connection to command object.
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "mgtrptSelectExportContainersByMonth"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)

                End With
                ''Pass the command to adapter

                MySqlDataAdapter1.SelectCommand = cmd

            End If
            ''Fill the dataset with dataadapter
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByMonth)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()

        End Try


    End Sub


    ''' <summary>
    ''' Same pattern, reading mgtrptSelectContainersByClients5 into dtClearedByClient5.
    ''' </summary>
    Public Sub fillDT5()

        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date

        dsManagement.dtClearedByClient5.Clear()
        Try
            'Open connection.
            If mycon.connect Then
                'Pass the connection to command object.
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "mgtrptSelectContainersByClients5"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)

                End With
                ''Pass the command to adapter

                MySqlDataAdapter1.SelectCommand = cmd

            End If
            ''Fill the dataset with dataadapter
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByClient5)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()

        End Try


    End Sub

    ''' <summary>
    ''' Unlike its sibling fills, this one shows a failure to the user in a message box, so a
    ''' connection or procedure error on the client table is visible when the report runs.
    ''' </summary>
    Public Sub fillDTClientTotal()

        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date

        dsManagement.dtClearedByClient.Clear()
        Try
            'Open connection.
            If mycon.connect Then
                'Pass the connection to command object.
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "mgtrptSelectExportClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)

                End With
                ''Pass the command to adapter

                MySqlDataAdapter1.SelectCommand = cmd

            End If
            ''Fill the dataset with dataadapter
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByClient)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()

        End Try


    End Sub
    ''' <summary>
    ''' Same pattern, reading mgtrptSelectVesselByClients into dtVesselClient.
    ''' </summary>
    Public Sub fillDTClientVessel()

        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date

        dsManagement.dtVesselClient.Clear()
        Try
            'Open connection.
            If mycon.connect Then
                'Pass the connection to command object.
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "mgtrptSelectVesselByClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)

                End With
                ''Pass the command to adapter

                MySqlDataAdapter1.SelectCommand = cmd

            End If
            ''Fill the dataset with dataadapter
            MySqlDataAdapter1.Fill(dsManagement.dtVesselClient)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()

        End Try


    End Sub

    ''' <summary>
    ''' Turns a named preset into From and To picker values. The fills read the pickers later, so a
    ''' preset takes effect on the next report click. Text matching no branch leaves both pickers
    ''' unchanged. Any exception is dropped, such as a picker rejecting a value outside its MinDate
    ''' or MaxDate.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Try

            Dim month As Integer
            Dim year As Integer
            Dim days As Integer
            Dim begdate As Date
            Dim enddate As Date
            If cboClientDate.Text = "Today" Then
                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date

            ElseIf cboClientDate.Text = "This month" Then
                Dim day As Integer = 1
                'get the last of the month
                days = Date.DaysInMonth(Now.Year, Now.Month)
                'get the first of this month
                begdate = New Date(Now.Year, Now.Month, 1)
                'get the end of this month
                enddate = New Date(Now.Year, Now.Month, days)
                'set the values accordingly
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate

            ElseIf cboClientDate.Text = "This month to date" Then
                Dim day As Integer = 1
                'get the last of the month
                days = Date.DaysInMonth(Now.Year, Now.Month)
                'get the first of this month
                begdate = New Date(Now.Year, Now.Month, 1)
                ' Ends at today, so the range runs from the first of this month through the
                ' current day.
                enddate = Date.Today
                'set the values accordingly
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate

            ElseIf cboClientDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so begdate is the last tick of the previous day; the
                ' fills keep only .Date, which gives yesterday's date for both bounds.
                Dim newTS As New TimeSpan(1)
                begdate = Now.Date.Subtract(newTS)
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = begdate

            ElseIf cboClientDate.Text = "Last month" Then
                Dim day As Integer = 1
                ' Worked case: in month 1, month becomes 0 and wraps to 12 of the previous year,
                ' so the range covers that whole December.
                month = Now.Month - 1
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If

                begdate = New Date(year, month, 1)
                ' DaysInMonth accounts for leap years, so a February range ends on day 28 or 29 as
                ' the year requires.
                days = Date.DaysInMonth(year, month)
                enddate = New Date(year, month, days)
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate

            ElseIf cboClientDate.Text = "Next month" Then
                Dim day As Integer = 1
                ' Worked case: in month 12, month becomes 13 and wraps to 1 with the year
                ' advanced.
                month = Now.Month + 1
                If month > 12 Then
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                begdate = New Date(year, month, 1)
                days = Date.DaysInMonth(year, month)
                enddate = New Date(year, month, days)
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate

            ElseIf cboClientDate.Text = "Next two months" Then
                Dim day As Integer = 1
                ' Spans the two months after the current one. Worked case: in month 11, month
                ' becomes 13 and wraps to 1 of next year; begdate is the first of month 12 and
                ' enddate the last day of month 1.
                month = Now.Month + 2
                If month > 12 Then
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                ' AddMonths rolls the year over by itself, so begdate needs no wrap check of its
                ' own.
                begdate = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                days = Date.DaysInMonth(year, month)
                enddate = New Date(year, month, days)
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate


            ElseIf cboClientDate.Text = "This year" Then
                ' Fixed whole-year bounds, independent of today's day and month.
                begdate = New Date(Now.Year, 1, 1)
                enddate = New Date(Now.Year, 12, 31)
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate

            ElseIf cboClientDate.Text = "Last year" Then
                begdate = New Date(Now.Year - 1, 1, 1)
                enddate = New Date(Now.Year - 1, 12, 31)
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate


            ElseIf cboClientDate.Text = "This year to date" Then
                begdate = New Date(Now.Year, 1, 1)
                enddate = Date.Today
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate


            ElseIf cboClientDate.Text = "Last year to date" Then
                'last year to date
                begdate = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) keeps the same month and day one year back, so the range lines up
                ' with "This year to date". On 29 February it returns 28 February, because the
                ' earlier year has no 29th.
                enddate = Date.Today.AddYears(-1)
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate

            ElseIf cboClientDate.Text = "First Quarter" Then
                ' Quarters always use the current year; the end days are the fixed lengths of
                ' March, June, September and December.
                begdate = New Date(Now.Year, 1, 1)
                enddate = New Date(Now.Year, 3, 31)
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate

            ElseIf cboClientDate.Text = "Second Quarter" Then
                begdate = New Date(Now.Year, 4, 1)
                enddate = New Date(Now.Year, 6, 30)
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate

            ElseIf cboClientDate.Text = "Third Quarter" Then
                begdate = New Date(Now.Year, 7, 1)
                enddate = New Date(Now.Year, 9, 30)
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate

            ElseIf cboClientDate.Text = "Fourth Quarter" Then
                begdate = New Date(Now.Year, 10, 1)
                enddate = New Date(Now.Year, 12, 31)
                dtpCFromDate.Value = begdate
                dtpCToDate.Value = enddate
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads dsFreight.dtCompanyDetails with a plain text query rather than a stored procedure. An
    ''' exception just leaves the method, and Finally still closes the connection.
    ''' </summary>
    Private Sub companydetails()

        Dim cmd As New MySqlCommand

        Try

            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If

            ' Unlike the fills, the table is cleared inside the Try after the connect step, so an
            ' exception thrown by connect leaves the previous rows in place.
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)

        Catch ex As Exception
            Exit Sub
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Writes the picker range as a row in dsInvoice.dtDates. It reads the pickers directly rather
    ''' than datefrom and dateto, so the values are current even though this runs before any fill.
    ''' </summary>
    Sub ClientDates()
        dsInvoice.dtDates.Clear()
        Try

            Dim column As DataColumn
            ' Create new DataRow objects and add them to the DataTable.

            column = dsInvoice.Tables("dtDates").Columns(0)

            ' NewRow builds a row with the table's columns but does not attach it; Rows.Add does
            ' that. With the Clear at the top, the table holds at most one row per run.
            Dim row As DataRow = dsInvoice.Tables("dtDates").NewRow()

            row("datefrom") = dtpCFromDate.Value.Date
            row("dateto") = dtpCToDate.Value.Date

            dsInvoice.dtDates.Rows.Add(row)

        Catch ex As Exception
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Builds the single title row from the radio buttons. If neither is checked, str stays empty
    ''' and the title is blank.
    ''' </summary>
    Sub Title()
        Dim str As String = ""
        Me.DsReports.dtTitle.Clear()
        Try

            Dim column As DataColumn
            ' Create new DataRow objects and add them to the DataTable.

            column = Me.DsReports.Tables("dtTitle").Columns(0)

            Dim row As DataRow = DsReports.Tables("dtTitle").NewRow()

            If rbDateCleared.Checked = True Then
                str = "BY DATE SHIPPED"
            End If

            If rbDateReceived.Checked = True Then
                str = "BY DATE RECEIVED"
            End If


            row("Title") = str

            DsReports.dtTitle.Rows.Add(row)

        Catch ex As Exception
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' CheckedChanged fires when the button becomes unchecked as well as checked, so a switch to
    ''' rbDateReceived arrives here and takes the Else branch.
    ''' </summary>
    Private Sub rbDateCleared_CheckedChanged(sender As Object, e As EventArgs) Handles rbDateCleared.CheckedChanged
        If rbDateCleared.Checked = True Then
            qry = "DateCleared"
        Else
            qry = "ETA"
        End If
    End Sub

    Private Sub UIContainersByClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The fill runs to completion before control goes back to btnReport_Click, so the table is
    ''' filled before the reports are refreshed.
    ''' </summary>
    Public Sub fillDTQuarter()

        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date

        dsManagement.dtClearedByQuarter.Clear()
        Try
            'Open connection.
            If mycon.connect Then
                'Pass the connection to command object.
                With cmd
                    .Connection = mycon._cn

                    ' Reads mgtrptSelectExportContainersByQuarter into dtClearedByQuarter with the
                    ' same range and qry as fillDTMonth.
                    .CommandText = "mgtrptSelectExportContainersByQuarter"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)

                End With
                ''Pass the command to adapter

                MySqlDataAdapter1.SelectCommand = cmd

            End If
            ''Fill the dataset with dataadapter
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByQuarter)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()

        End Try


    End Sub


    ''' <summary>
    ''' Fills dtClearedByClientTotal from mgtrptSelectExportTotalShipment. The table is named for
    ''' clients but receives this procedure's rows, so go by the CommandText when tracing what a
    ''' report shows.
    ''' </summary>
    Public Sub fillDTTotalExport()

        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date

        dsManagement.dtClearedByClientTotal.Clear()
        Try
            'Open connection.
            If mycon.connect Then
                'Pass the connection to command object.
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "mgtrptSelectExportTotalShipment"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)

                End With
                ''Pass the command to adapter

                MySqlDataAdapter1.SelectCommand = cmd

            End If
            ''Fill the dataset with dataadapter
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByClientTotal)

        Catch ex As Exception

        Finally
            ' Runs even when Fill threw, closing the connection so the next fill in
            ' btnReport_Click starts with its own connect call.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()

        End Try


    End Sub


End Class
