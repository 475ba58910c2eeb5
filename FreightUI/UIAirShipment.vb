' Builds air-shipment management reports for a date range chosen on this form. The user sets the
' range in dtpCFromDate and dtpCToDate, either directly or through a preset in cboClientDate, and
' picks the date basis with the radio buttons before clicking btnReport. That click loads company
' details, a title row and a dates row, then runs stored procedures through the shared
' MySqlDataAdapter1 into tables of dsManagement and refreshes two ReportViewer controls. Each fill
' method rereads the pickers into the datefrom and dateto fields and sends qry as pQuery, so the
' pickers and radio buttons steer every query.
Imports MySql.Data.MySqlClient
Imports LansaVex
Imports Microsoft.Reporting.WinForms

Public Class UIAirShipment
    ''' <summary>
    ''' Shared by all database methods here: each checks mycon.connect, uses mycon._cn and closes
    ''' that connection in its Finally block, so no connection stays open between fills.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Overwritten from the pickers at the start of every fill method, so datefrom and dateto hold
    ''' only the range of the most recent fill.
    ''' </summary>
    Private datefrom As Date
    Private dateto As Date
    Dim lb As New loadsticombos
    ''' <summary>
    ''' Sent as pQuery to every stored procedure; it stays "DateCleared" until
    ''' rbDateCleared_CheckedChanged runs, which switches it between "DateCleared" and "ETA".
    ''' </summary>
    Dim qry As String = "DateCleared"

    ''' <summary>
    ''' Header tables are filled before the data tables, and all tables before the two viewers are
    ''' refreshed, so each report renders the rows from this click.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        companydetails()
        Title()
        ClientDates()

        fillDTClientTotal()
        ' fillDTTotalExport and fillDTQuarter both clear and refill dtAirByQuarter from the same
        ' procedure, so the table ends with the rows loaded by fillDTQuarter.
        fillDTTotalExport()
        fillDTMonth()
        fillDTQuarter()


        ' Refreshes only ReportViewer3 and ReportViewer1, after every fill above has returned.
        ReportViewer3.RefreshReport()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Loads dtClearedByClientTotal30 from mgtrptSelectContainersByClients30. The other fill
    ''' methods follow the same steps with a different procedure and table.
    ''' </summary>
    Sub fillDT30()
        Dim cmd As New MySqlCommand
        ' Value.Date drops the time of day, so both bounds are sent as midnight of the picked
        ' days.
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date


        ' The table is cleared before connecting, so if mycon.connect returns false or the query
        ' throws, the report sees an empty table rather than old rows.
        dsManagement.dtClearedByClientTotal30.Clear()
        Try


            ' Any exception is caught and discarded, so a failed query leaves the table empty and
            ' the report still refreshes.
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients30"
                    .CommandType = CommandType.StoredProcedure


                    ' AddWithValue takes the parameter type from the value, Date for the range and
                    ' String for pQuery.
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                ' MySqlDataAdapter1 is shared, so SelectCommand is replaced on each fill and only
                ' points at the command of the latest fill.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsManagement.dtClearedByClientTotal30)
            End If
        Catch ex As Exception

        Finally
            ' A command whose connect check failed still has no Connection, which is why the close
            ' is guarded.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Loads dtClearedByDept from mgtrptSelectContainersByDeptName with the same range and pQuery.
    ''' </summary>
    Sub fillDTDept()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date


        dsManagement.dtClearedByDept.Clear()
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
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsManagement.dtClearedByDept)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Loads dtAirByMonth from mgtrptSelectAirShipmentByMonth; btnReport_Click calls it third among
    ''' the fills.
    ''' </summary>
    Sub fillDTMonth()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date


        dsManagement.dtAirByMonth.Clear()
        Try


            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAirShipmentByMonth"
                    .CommandType = CommandType.StoredProcedure


                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsManagement.dtAirByMonth)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Loads dtClearedByClient5 from mgtrptSelectContainersByClients5 with the same range and
    ''' pQuery.
    ''' </summary>
    Sub fillDT5()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date


        dsManagement.dtClearedByClient5.Clear()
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
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsManagement.dtClearedByClient5)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Loads dtAirByClient from mgtrptSelectAirShipmentByClients; btnReport_Click calls it first
    ''' among the fills.
    ''' </summary>
    Sub fillDTClientTotal()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date


        dsManagement.dtAirByClient.Clear()
        Try


            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAirShipmentByClients"
                    .CommandType = CommandType.StoredProcedure


                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsManagement.dtAirByClient)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Loads dtVesselClient, which is bound to the dtVesselClient dataset of rptImportClientSummary.
    ''' </summary>
    Sub fillDTClientVessel()
        ' Same pattern as the other fills, reading mgtrptSelectVesselByClients into
        ' dtVesselClient.
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date


        dsManagement.dtVesselClient.Clear()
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
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsManagement.dtVesselClient)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Only sets the two pickers; nothing is queried until btnReport is clicked. Text that matches
    ''' no branch leaves both pickers unchanged.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Try
            Dim monthCalc As Integer
            Dim daysInMonth As Integer
            Dim startDate As Date
            Dim endDate As Date

            If (cboClientDate.Text = "Today") Then

                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date

            ElseIf (cboClientDate.Text = "This month") Then
                monthCalc = 1
                ' DaysInMonth gives the last day, so for a 30-day month the range runs from the
                ' 1st to the 30th.
                daysInMonth = System.DateTime.DaysInMonth(Now.Year, Now.Month)


                startDate = New Date(Now.Year, Now.Month, 1)
                endDate = New Date(Now.Year, Now.Month, daysInMonth)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate

            ElseIf (cboClientDate.Text = "This month to date") Then
                monthCalc = 1
                daysInMonth = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                startDate = New Date(Now.Year, Now.Month, 1)
                ' The range ends today, so it covers only the days of this month already reached.
                endDate = System.DateTime.Today

                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate

            ElseIf (cboClientDate.Text = "Yesterday") Then
                Dim aDay As New TimeSpan(1)
                startDate = Now.Date.Subtract(aDay)

                dtpCFromDate.Value = startDate
                dtpCToDate.Value = startDate

            ElseIf (cboClientDate.Text = "Last month") Then
                monthCalc = 1
                ' January gives lastMonth 0, which becomes 12 with the previous year, so the range
                ' is 1 December to 31 December of last year.
                Dim lastMonth = Now.Month - 1
                Dim yr As Integer
                If lastMonth = 0 Then
                    lastMonth = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If
                startDate = New Date(yr, lastMonth, 1)

                daysInMonth = System.DateTime.DaysInMonth(yr, lastMonth)
                endDate = New Date(yr, lastMonth, daysInMonth)

                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate

            ElseIf (cboClientDate.Text = "Next month") Then
                monthCalc = 1
                ' In December nextMonth is 13, which wraps to 1 with next year, giving 1 January
                ' to 31 January of the following year.
                Dim nextMonth = Now.Month + 1
                Dim yr As Integer
                If nextMonth > 12 Then
                    nextMonth = nextMonth - 12
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If
                startDate = New Date(yr, nextMonth, 1)

                daysInMonth = System.DateTime.DaysInMonth(yr, nextMonth)
                endDate = New Date(yr, nextMonth, daysInMonth)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf (cboClientDate.Text = "Next two months") Then
                monthCalc = 1
                ' The start is the first of next month and the end is the last day of the month
                ' two ahead. In November, nextMonth 13 wraps to 1 with next year, giving 1
                ' December to 31 January.
                Dim nextMonth = Now.Month + 2
                Dim yr As Integer
                If nextMonth > 12 Then
                    nextMonth = nextMonth - 12
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If
                ' AddMonths carries the year itself, so in December this start becomes 1 January
                ' of next year, matching the wrapped end year.
                startDate = New Date(Now.Year, Now.Month, 1).AddMonths(1)

                daysInMonth = System.DateTime.DaysInMonth(yr, nextMonth)
                endDate = New Date(yr, nextMonth, daysInMonth)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate

            ElseIf (cboClientDate.Text = "This year") Then
                startDate = New Date(Now.Year, 1, 1)
                endDate = New Date(Now.Year, 12, 31)

                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate

            ElseIf (cboClientDate.Text = "Last year") Then
                startDate = New Date(Now.Year - 1, 1, 1)
                endDate = New Date(Now.Year - 1, 12, 31)

                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate

            ElseIf (cboClientDate.Text = "This year to date") Then
                startDate = New Date(Now.Year, 1, 1)
                endDate = System.DateTime.Today
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf (cboClientDate.Text = "Last year to date") Then
                startDate = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) moves today back one year, and a 29 February today becomes 28
                ' February, so the range covers last year up to the same point.
                endDate = System.DateTime.Today.AddYears(-1)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf (cboClientDate.Text = "First Quarter") Then
                ' The four quarter presets always use the current year with fixed calendar bounds.
                startDate = New Date(Now.Year, 1, 1)
                endDate = New Date(Now.Year, 3, 31)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf (cboClientDate.Text = "Second Quarter") Then
                startDate = New Date(Now.Year, 4, 1)
                endDate = New Date(Now.Year, 6, 30)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf (cboClientDate.Text = "Third Quarter") Then
                startDate = New Date(Now.Year, 7, 1)
                endDate = New Date(Now.Year, 9, 30)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf (cboClientDate.Text = "Fourth Quarter") Then
                startDate = New Date(Now.Year, 10, 1)
                endDate = New Date(Now.Year, 12, 31)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Loads every row of companydetails into dsFreight.dtCompanyDetails. Unlike the fill methods,
    ''' it clears the table only after a successful connect, so on failure the previous rows remain.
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
                MySqlDataAdapter1.SelectCommand = cmd
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Puts one row holding the picked range, as whole days, into dsInvoice.dtDates for the reports
    ''' to show.
    ''' </summary>
    Sub ClientDates()
        ' Clearing first keeps exactly one row after each click.
        dsInvoice.dtDates.Clear()
        Try

            Dim column As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim row As DataRow = dsInvoice.Tables("dtDates").NewRow()
            row("datefrom") = dtpCFromDate.Value.Date
            row("dateto") = dtpCToDate.Value.Date


            dsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Puts one row into DsReports.dtTitle with a heading for the chosen date basis.
    ''' </summary>
    Sub Title() 'For Report Title
        Dim s As String = ""
        DsReports.dtTitle.Clear()
        Try

            Dim column As DataColumn = DsReports.Tables("dtTitle").Columns(0)
            Dim row As DataRow = DsReports.Tables("dtTitle").NewRow()

            If rbDateCleared.Checked = True Then
                s = "BY DATE CLEARED"
            End If
            ' Checked after rbDateCleared, so if both were checked the received heading would win;
            ' with neither checked the row keeps the initial value of s.
            If rbDateReceived.Checked = True Then
                s = "BY DATE RECEIVED"
            End If

            row("Title") = s
            DsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Keeps qry in step with the radio buttons: checked gives "DateCleared", otherwise "ETA", and
    ''' every later fill sends that value as pQuery.
    ''' </summary>
    Private Sub rbDateCleared_CheckedChanged(sender As Object, e As EventArgs) Handles rbDateCleared.CheckedChanged
        If rbDateCleared.Checked = True Then
            qry = "DateCleared"
        Else
            qry = "ETA"
        End If
    End Sub

    ''' <summary>
    ''' Handles the form's Load event with an empty body, so no table is filled until btnReport is
    ''' clicked.
    ''' </summary>
    Private Sub UIContainersByClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The fill runs to completion before control goes back to btnReport_Click, so the table is
    ''' filled before the reports are refreshed.
    ''' </summary>
    Sub fillDTQuarter()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date


        dsManagement.dtAirByQuarter.Clear()
        Try


            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAirShipmentByQuarter"
                    .CommandType = CommandType.StoredProcedure


                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsManagement.dtAirByQuarter)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' Reads mgtrptSelectAirShipmentByQuarter into dtAirByQuarter, the same procedure and table
    ''' that fillDTQuarter uses.
    ''' </summary>
    Sub fillDTTotalExport()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date


        ' Clears dtAirByQuarter, so rows loaded into it by an earlier call are dropped before this
        ' fill.
        dsManagement.dtAirByQuarter.Clear()
        Try


            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAirShipmentByQuarter"
                    .CommandType = CommandType.StoredProcedure


                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsManagement.dtAirByQuarter)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
End Class
