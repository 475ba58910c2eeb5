' Builds a consolidated-shipment summary report for a date range chosen on the form. The report
' button first writes company details, a title row and the chosen date range into dataset tables.
' It then runs a series of fill routines, each calling a MySQL stored procedure with the range and
' the qry field, and finally refreshes two report viewers. All fills share one data adapter, whose
' SelectCommand is replaced on each call, and one connection wrapper, so they run one after
' another. The preset combo and the two radio buttons only set the pickers and qry, and these are
' read when the report is built.
Imports MySql.Data.MySqlClient
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports LansaVex

Public Class UIConsolSummary
    ''' <summary>
    ''' Connection wrapper shared by every query; a fill only builds its command when connect
    ''' returns True, and each Finally closes the connection the command was given.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Overwritten from the from-picker at the start of every fill routine, so it always matches
    ''' the picker at the moment of that fill.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    Dim lb As New loadsticombos
    ''' <summary>
    ''' Date basis sent to each stored procedure as pQuery. It starts as "ETA", so a report run
    ''' before either radio button changes uses ETA.
    ''' </summary>
    Dim qry As String = "ETA"

    ''' <summary>
    ''' Order matters only in that every table the viewers bind to must be filled before the two
    ''' RefreshReport calls at the end. Each step clears its own table first, so running the report
    ''' again replaces the rows rather than adding to them.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click

        companydetails()
        Title()
        ClientDates()
        fillDTTotalExport()
        fillDTClientTotal()
        fillDTByJobType()

        fillDTMonth()
        fillDTQuarter()

        Me.ReportViewer3.RefreshReport()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Follows the same pattern as every fill routine here: read both pickers as dates with the
    ''' time dropped, clear the target table, build a stored-procedure command with pdatefrom,
    ''' pdateto and pQuery, hand it to the shared adapter and fill. Any exception is swallowed,
    ''' which leaves the table empty.
    ''' </summary>
    Sub fillDT30()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        ' Cleared before the query runs, so a failed fill shows no rows instead of the previous
        ' run's rows.
        Me.dsManagement.dtClearedByClientTotal30.Clear()

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients30"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                ' The adapter is a form-level object, so this assignment replaces whatever command
                ' the previous fill left on it.
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClientTotal30)
        Catch ex As Exception
        Finally
            ' The connection is reached through the command, because the command is what holds it
            ' here. When connect did not succeed, Connection was never set and this check skips
            ' the Close.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the department table through the same steps as the other fill routines, passing the
    ''' picker range and qry.
    ''' </summary>
    Sub fillDTDept()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByDept.Clear()

        Try
            If mycon.connect Then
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
            MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByDept)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the per-month table for the chosen range; btnReport_Click runs it just before the
    ''' quarter fill.
    ''' </summary>
    Sub fillDTMonth()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByMonth.Clear()

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectConsolShipmentByMonth"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByMonth)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the other fill routines, targeting the client table that ends in 5.
    ''' </summary>
    Sub fillDT5()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByClient5.Clear()

        Try
            If mycon.connect Then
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
            MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClient5)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Calls the same stored procedure as fillDTTotalExport, but fills dtClearedByClient, so the
    ''' report gets two tables of identical rows under different names.
    ''' </summary>
    Sub fillDTClientTotal()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByClient.Clear()

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectConsolShipmentByClient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClient)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Fills the vessel-by-client table with the same range and qry parameters as the other fill
    ''' routines.
    ''' </summary>
    Sub fillDTClientVessel()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtVesselClient.Clear()

        Try
            If mycon.connect Then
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
            MySqlDataAdapter1.Fill(Me.dsManagement.dtVesselClient)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Turns a preset name into a from/to pair on the two pickers. Text that matches no branch
    ''' leaves the pickers unchanged, and exceptions are swallowed. Every preset is computed from
    ''' the current clock, so the result depends on the day the choice is made.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted

        Dim month As Integer
        Dim days As Integer

        Dim yr As Integer

        Dim firstDay As Date
        Dim lastDay As Date

        Try
            If cboClientDate.Text = "Today" Then
                Me.dtpCFromDate.Value = Now.Date
                Me.dtpCToDate.Value = Now.Date

            ElseIf cboClientDate.Text = "This month" Then

                days = 1

                ' Gives the length of the current month, leap years included, so the last day of
                ' February comes out as 28 or 29.
                days = System.DateTime.DaysInMonth(Now.Year, Now.Month)

                firstDay = New DateTime(Now.Year, Now.Month, 1)
                lastDay = New DateTime(Now.Year, Now.Month, days)

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay
            ElseIf cboClientDate.Text = "This month to date" Then

                days = 1

                days = System.DateTime.DaysInMonth(Now.Year, Now.Month)

                firstDay = New DateTime(Now.Year, Now.Month, 1)

                ' The end date is today rather than the month end, so the range stops at the
                ' current day.
                lastDay = Date.Today

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay

            ElseIf cboClientDate.Text = "Yesterday" Then
                ' A TimeSpan of one tick is 100 nanoseconds. Subtracting it from midnight today
                ' gives the last instant of yesterday. The fill routines read Value.Date, so the
                ' query range is yesterday to yesterday.
                Dim oneTick As TimeSpan = New TimeSpan(1)
                firstDay = (Now.Date).Subtract(oneTick)

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = firstDay

            ElseIf cboClientDate.Text = "Last month" Then

                days = 1

                month = Now.Month
                month = month - 1

                ' Handles January: month becomes 0, so it wraps to 12 and the year drops by one,
                ' giving December of the previous year.
                If month = 0 Then
                    month = 12
                    yr = Now.Year
                    yr = yr - 1
                Else
                    yr = Now.Year
                End If
                firstDay = New DateTime(yr, month, 1)

                days = System.DateTime.DaysInMonth(yr, month)

                lastDay = New DateTime(yr, month, days)

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay

            ElseIf cboClientDate.Text = "Next month" Then

                days = 1

                month = Now.Month
                month = month + 1

                ' Handles December: month + 1 = 13, which wraps to 1 in the next year, so the
                ' range covers January.
                If month > 12 Then
                    month = month - 12
                    yr = Now.Year
                    yr = yr + 1
                Else
                    yr = Now.Year
                End If
                firstDay = New DateTime(yr, month, 1)

                days = System.DateTime.DaysInMonth(yr, month)

                lastDay = New DateTime(yr, month, days)

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay

            ElseIf cboClientDate.Text = "Next two months" Then

                days = 1

                month = Now.Month
                month = month + 2

                ' Example in November: 11 + 2 = 13, which wraps to month 1 of the next year, so
                ' lastDay is the last day of January. The from date is always the first of next
                ' month, so the range spans two whole months after the current one.
                If month > 12 Then
                    month = month - 12
                    yr = Now.Year
                    yr = yr + 1
                Else
                    yr = Now.Year
                End If
                ' Uses AddMonths instead of the wrapped month and year, so December correctly
                ' rolls into January of the next year.
                firstDay = New DateTime(Now.Year, Now.Month, 1).AddMonths(1)

                days = System.DateTime.DaysInMonth(yr, month)

                lastDay = New DateTime(yr, month, days)

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay


            ElseIf cboClientDate.Text = "This year" Then

                firstDay = New DateTime(Now.Year, 1, 1)

                lastDay = New DateTime(Now.Year, 12, 31)

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay

            ElseIf cboClientDate.Text = "Last year" Then

                firstDay = New DateTime(Now.Year - 1, 1, 1)

                lastDay = New DateTime(Now.Year - 1, 12, 31)

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay

            ElseIf cboClientDate.Text = "This year to date" Then
                firstDay = New DateTime(Now.Year, 1, 1)

                lastDay = Date.Today

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay

            ElseIf cboClientDate.Text = "Last year to date" Then
                firstDay = New DateTime(Now.Year - 1, 1, 1)

                ' Gives the same day and month a year ago, clipped to the 28th when today is 29
                ' February. The range therefore runs from 1 January of last year to that date.
                lastDay = Date.Today.AddYears(-1)

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay


            ElseIf cboClientDate.Text = "First Quarter" Then
                ' The quarter presets always use the current year's quarter, even when that
                ' quarter is still ahead.
                firstDay = New DateTime(Now.Year, 1, 1)

                lastDay = New DateTime(Now.Year, 3, 31)

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay

            ElseIf cboClientDate.Text = "Second Quarter" Then
                firstDay = New DateTime(Now.Year, 4, 1)

                lastDay = New DateTime(Now.Year, 6, 30)

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay

            ElseIf cboClientDate.Text = "Third Quarter" Then
                firstDay = New DateTime(Now.Year, 7, 1)

                lastDay = New DateTime(Now.Year, 9, 30)

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay

            ElseIf cboClientDate.Text = "Fourth Quarter" Then
                firstDay = New DateTime(Now.Year, 10, 1)

                lastDay = New DateTime(Now.Year, 12, 31)

                Me.dtpCFromDate.Value = firstDay
                Me.dtpCToDate.Value = lastDay

            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the companydetails table with a plain text query into the freight dataset, presumably
    ''' for the report header. The table is cleared only after the command is built and just before
    ''' the fill.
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
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes a single row holding the picker dates, without time, so the report can print the
    ''' range it was run for. Clearing first keeps the table at exactly one row.
    ''' </summary>
    Sub ClientDates()

        Me.dsInvoice.dtDates.Clear()

        Try
            With Me.dsInvoice.Tables("dtDates")
                Dim column As DataColumn
                Dim row As DataRow

                column = .Columns(0)
                row = .NewRow()
                row("datefrom") = Me.dtpCFromDate.Value.Date
                row("dateto") = Me.dtpCToDate.Value.Date
                .Rows.Add(row)
            End With
        Catch ex As Exception
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Writes a single title row from the radio buttons. If neither radio button is checked, the
    ''' title stays an empty string.
    ''' </summary>
    Sub Title()

        Dim sTitle As String = ""

        Me.DsReports.dtTitle.Clear()

        Try
            With Me.DsReports.Tables("dtTitle")
                Dim column As DataColumn
                Dim row As DataRow

                column = .Columns(0)
                row = .NewRow()


                ' Both If blocks run in turn; if both radio buttons were somehow checked, the
                ' later block would win with "BY DATE RECEIVED".
                If rbDateCleared.Checked = True Then
                    sTitle = "BY DATE CLEARED"
                End If
                If rbDateReceived.Checked = True Then
                    sTitle = "BY DATE RECEIVED"
                End If
                row("Title") = sTitle

                .Rows.Add(row)
            End With
        Catch ex As Exception
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' The date-cleared button maps to "DateCleared"; anything else, including the received option,
    ''' maps back to "ETA".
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
    ''' Uses the same rule as the date-cleared handler and reads rbDateCleared rather than this
    ''' button. Because the rule is shared, whichever radio fires its event last, qry still matches
    ''' the cleared button's state.
    ''' </summary>
    Private Sub rbDateReceived_CheckedChanged(sender As Object, e As EventArgs) Handles rbDateReceived.CheckedChanged
        If rbDateCleared.Checked = True Then
            qry = "DateCleared"
        Else
            qry = "ETA"
        End If
    End Sub
    ''' <summary>
    ''' The fill runs to completion before control goes back to btnReport_Click, so the table is
    ''' filled before the reports are refreshed.
    ''' </summary>
    Sub fillDTQuarter()
        ' Fills the per-quarter table using the same steps as the other fill routines, with the
        ' range and qry as parameters.
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        ' As with the other tables, the rows are cleared first, so an exception during the fill
        ' leaves an empty quarter table.
        Me.dsManagement.dtClearedByQuarter.Clear()

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectConsolShipmentByQuarter"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByQuarter)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the job-type table for the chosen range and date basis; btnReport_Click runs it after
    ''' the two client totals.
    ''' </summary>
    Sub fillDTByJobType()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtConsoJobType.Clear()

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectConsolShipmentByJobType"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.dsManagement.dtConsoJobType)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same procedure as fillDTClientTotal with the same parameters, placing its rows in
    ''' dtClearedByClientTotal; btnReport_Click runs it first among the fills.
    ''' </summary>
    Sub fillDTTotalExport()
        Dim cmd As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByClientTotal.Clear()

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectConsolShipmentByClient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClientTotal)
        Catch ex As Exception
        Finally
            ' Closes the connection even when the fill threw an exception, so the next fill in
            ' btnReport_Click starts from a closed connection.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

End Class
