''' <summary>
''' Builds management reports of container and job counts for a date range chosen on the form. It
''' pulls rows from MySQL stored procedures into typed dataset tables that the ReportViewer controls
''' display. Each report button loads company details, a title row and a dates row, then one data
''' table, and only then refreshes its viewer, so those tables are filled before the report renders.
''' Every fill method reads the two date pickers into the shared datefrom/dateto fields, clears its
''' target table and runs one procedure through the single shared MySqlDataAdapter1, replacing its
''' SelectCommand each time. The preset combo only rewrites the pickers, and the radio button sets
''' the qry field that many procedures receive as pQuery.
''' </summary>
Public Class UIContainersByDepartment
    ''' <summary>
    ''' Shared connection wrapper. Each fill points its command at mycon._cn after connect succeeds
    ''' and closes it in Finally, so no connection is held between reports.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' datefrom and dateto are overwritten from the pickers by each fill method just before use, so
    ''' values left from an earlier call are never sent.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    Dim lb As New loadsticombos
    ''' <summary>
    ''' Sent as pQuery. It starts as "DateCleared" and is switched between "DateCleared" and "ETA"
    ''' by rbDateCleared_CheckedChanged. The Operations Dashboard procedures do not receive it.
    ''' </summary>
    Dim qry As String = "DateCleared"
    ''' <summary>
    ''' Department report. fillDTDept shows its errors in a message box, while the three preparation
    ''' steps before it discard theirs.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click

        companydetails()
        Title()
        ClientDates()
        fillDTDept()
        ' Refresh comes last so the viewer reads all four tables filled above.
        ReportViewer3.RefreshReport()
    End Sub
    ''' <summary>
    ''' Yearly variant that renders in ReportViewer2. It fills the same dtClearedByDept table as
    ''' btnReport_Click, so the button clicked last decides what that table holds.
    ''' </summary>
    Private Sub btnReport1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        companydetails()
        Title()
        ClientDates()
        fillDTDeptAllJobsYearly()
        ReportViewer2.RefreshReport()
    End Sub
    ''' <summary>
    ''' Loads dtClearedByClientTotal30 from mgtrptSelectContainersByClients30 using the picker range
    ''' and qry.
    ''' </summary>
    Sub fillDT30()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        ' .Date drops the time part: a picker showing 14:30 on the 5th sends midnight of the 5th.
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        ' Cleared before the query, so a failed run leaves no rows rather than the previous run's
        ' rows.
        dsManagement.dtClearedByClientTotal30.Clear()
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

                ' The adapter is shared by every fill method, so this assignment decides which
                ' procedure the next Fill runs.
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' This Fill sits outside the connect check. It runs either way with the adapter's
            ' current SelectCommand, and any exception goes to the empty Catch, leaving the table
            ' cleared.
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByClientTotal30)

        Catch ex As Exception
        Finally
            ' Connection is set only after connect succeeds. When connect fails it is never
            ' assigned, and the close is skipped.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Data for the department report. It follows fillDT30's pattern, but the Fill runs only after
    ''' connect succeeds, and errors are shown to the user rather than discarded.
    ''' </summary>
    Sub fillDTDept()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByDept.Clear()
        Try

            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAllImports"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
                ' Inside the connect check, so a failed connect leaves dtClearedByDept empty with
                ' no message.
                MySqlDataAdapter1.Fill(dsManagement.dtClearedByDept)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Same as fillDTDept except that it calls mgtrptSelectAllJobsYearly. It writes into
    ''' dtClearedByDept too, so both department reports share one table.
    ''' </summary>
    Sub fillDTDeptAllJobsYearly()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        ' The table is cleared here as well, so yearly rows never mix with the rows from
        ' mgtrptSelectAllImports.
        dsManagement.dtClearedByDept.Clear()
        Try

            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAllJobsYearly"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsManagement.dtClearedByDept)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Fills dtClearedByMonth from mgtrptSelectContainersByMonth. Like fillDT30, its Fill sits
    ''' outside the connect check and its errors are discarded.
    ''' </summary>
    Sub fillDTMonth()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByMonth.Clear()
        Try

            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByMonth"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByMonth)

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Fills dtClearedByClient5 from mgtrptSelectContainersByClients5, following the fillDT30
    ''' pattern with the same three parameters.
    ''' </summary>
    Sub fillDT5()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByClient5.Clear()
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

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByClient5)

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Fills dtClearedByClientTotal from mgtrptSelectContainersByClientsTotal, following the
    ''' fillDT30 pattern.
    ''' </summary>
    Sub fillDTClientTotal()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByClientTotal.Clear()
        Try

            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClientsTotal"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByClientTotal)

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub


    ''' <summary>
    ''' Fills dtVesselClient from mgtrptSelectVesselByClients, following the fillDT30 pattern.
    ''' </summary>
    Sub fillDTClientVessel()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtVesselClient.Clear()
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

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsManagement.dtVesselClient)

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Turns a named preset into a from/to pair on the two pickers. Nothing is queried here; the
    ''' range takes effect when a report button reads the pickers. Text matching no preset leaves
    ''' the pickers as they are, and any exception from setting them is discarded.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted

        Try
            Dim mtdDay As Integer
            Dim qtr As Integer
            Dim mths As Integer
            Dim fdate As Date
            Dim tdate As Date
            Dim ones As Integer
            If cboClientDate.Text = "Today" Then

                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date

            ElseIf cboClientDate.Text = "This month" Then
                'get first day of month
                ones = 1
                ' DaysInMonth gives the last day of the month. In a leap-year February it returns
                ' 29, so the range runs from the 1st to the 29th.
                mtdDay = DateTime.DaysInMonth(Now.Year, Now.Month)
                fdate = New DateTime(Now.Year, Now.Month, 1)
                tdate = New DateTime(Now.Year, Now.Month, mtdDay)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate

            ElseIf cboClientDate.Text = "This month to date" Then

                ones = 1
                mtdDay = DateTime.DaysInMonth(Now.Year, Now.Month)
                fdate = New DateTime(Now.Year, Now.Month, 1)
                ' Month to date ends today, so the end can fall before the month's last day.
                tdate = Date.Today
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate
            ElseIf cboClientDate.Text = "Yesterday" Then

                ' TimeSpan(1) is one tick. Subtracting it from today's midnight gives the last
                ' instant of yesterday, and the fill methods' .Date turns that back into
                ' yesterday's midnight for both ends.
                Dim addDay As New TimeSpan(1)
                fdate = Now.Date.Subtract(addDay)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = fdate

            ElseIf cboClientDate.Text = "Last month" Then

                ones = 1
                ' January gives 0, which wraps to month 12 of the previous year. Run in January,
                ' the range is 1 to 31 December of last year.
                mths = Now.Month - 1
                Dim yr As Integer
                If mths = 0 Then
                    mths = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If
                fdate = New DateTime(yr, mths, 1)
                mtdDay = Date.DaysInMonth(yr, mths)
                tdate = New DateTime(yr, mths, mtdDay)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate

            ElseIf cboClientDate.Text = "Next month" Then


                ones = 1
                ' December gives 13, which wraps to January of next year. Run in December, the
                ' range is 1 to 31 January.
                mths = Now.Month + 1
                Dim yr As Integer
                If mths > 12 Then
                    mths = mths - 12
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If
                fdate = New DateTime(yr, mths, 1)
                mtdDay = Date.DaysInMonth(yr, mths)
                tdate = New DateTime(yr, mths, mtdDay)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate

            ElseIf cboClientDate.Text = "Next two months" Then

                ones = 1
                ' Covers the next two months. The start is the first of next month, and AddMonths
                ' carries the year itself. The end is the last day of the month after that. Run in
                ' November, mths is 13, which wraps to 1 with the year plus one, giving 1 December
                ' to 31 January.
                mths = Now.Month + 2
                Dim yr As Integer
                If mths > 12 Then
                    mths = mths - 12
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If
                fdate = New DateTime(Now.Year, Now.Month, 1).AddMonths(1)
                mtdDay = Date.DaysInMonth(yr, mths)
                tdate = New DateTime(yr, mths, mtdDay)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate


            ElseIf cboClientDate.Text = "This year" Then

                ' The fixed periods below use the current year with hard-coded end days, such as
                ' 30 June, 30 September and 31 December.
                fdate = New DateTime(Now.Year, 1, 1)
                tdate = New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate

            ElseIf cboClientDate.Text = "1st half year" Then

                fdate = New DateTime(Now.Year, 1, 1)
                tdate = New DateTime(Now.Year, 6, 30)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate


            ElseIf cboClientDate.Text = "2nd half year" Then

                fdate = New DateTime(Now.Year, 7, 1)
                tdate = New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate


            ElseIf cboClientDate.Text = "1st nine months" Then

                fdate = New DateTime(Now.Year, 1, 1)
                tdate = New DateTime(Now.Year, 9, 30)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate

            ElseIf cboClientDate.Text = "Last year" Then

                fdate = New DateTime(Now.Year - 1, 1, 1)
                tdate = New DateTime(Now.Year - 1, 12, 31)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate

            ElseIf cboClientDate.Text = "This year to date" Then

                fdate = New DateTime(Now.Year, 1, 1)

                tdate = Date.Today
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate

            ElseIf cboClientDate.Text = "Last year to date" Then

                fdate = New DateTime(Now.Year - 1, 1, 1)
                ' Same day one year back. AddYears turns 29 February into 28 February, because the
                ' previous year has no 29th.
                tdate = Date.Today.AddYears(-1)

                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate

            ElseIf cboClientDate.Text = "First Quarter" Then

                fdate = New DateTime(Now.Year, 1, 1)
                tdate = New DateTime(Now.Year, 3, 31)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate

            ElseIf cboClientDate.Text = "Second Quarter" Then

                fdate = New DateTime(Now.Year, 4, 1)
                tdate = New DateTime(Now.Year, 6, 30)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate

            ElseIf cboClientDate.Text = "Third Quarter" Then

                fdate = New DateTime(Now.Year, 7, 1)
                tdate = New DateTime(Now.Year, 9, 30)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate

            ElseIf cboClientDate.Text = "Fourth Quarter" Then

                fdate = New DateTime(Now.Year, 10, 1)
                tdate = New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = fdate
                dtpCToDate.Value = tdate
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Loads every row of companydetails into dsFreight.dtCompanyDetails with a plain text query.
    ''' Any error is discarded.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try


            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Clear runs after the command setup but before the Fill. A failed connect still
            ' empties the table, and the Fill then uses the adapter's current SelectCommand.
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Writes one row holding the picker dates, with time dropped, into dsInvoice.dtDates. Clearing
    ''' first keeps the table at one row however often a button is clicked.
    ''' </summary>
    Sub ClientDates()
        dsInvoice.dtDates.Clear()
        Dim r As DataRow

        Try

            Dim clm1 As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            r = dsInvoice.Tables("dtDates").NewRow()
            ' Columns are addressed by name, so dtDates must contain columns named datefrom and
            ' dateto. Otherwise the error is discarded and no row is added.
            r("datefrom") = dtpCFromDate.Value.Date
            r("dateto") = dtpCToDate.Value.Date

            dsInvoice.dtDates.Rows.Add(r)

        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Puts one row in DsReports.dtTitle naming which date the counts are based on. If neither
    ''' radio button is checked, the title stays empty.
    ''' </summary>
    Sub Title()
        '"BY DATE CLEARED", "BY DATE RECEIVED"
        Dim vTitle As String = ""
        Dim r As DataRow
        DsReports.dtTitle.Clear()
        Try

            Dim clm1 As DataColumn = DsReports.Tables("dtTitle").Columns(0)
            r = DsReports.Tables("dtTitle").NewRow()
            ' The title reads the radio buttons directly, while the queries read qry, which
            ' rbDateCleared_CheckedChanged updates whenever rbDateCleared changes.
            If rbDateCleared.Checked Then
                vTitle = "BY DATE CLEARED"
            End If
            If rbDateReceived.Checked Then
                vTitle = "BY DATE RECEIVED"
            End If
            r("Title") = vTitle
            DsReports.dtTitle.Rows.Add(r)

        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Only rbDateCleared is handled. Any time it becomes unchecked, for example when another radio
    ''' in its group is chosen, qry becomes "ETA".
    ''' </summary>
    Private Sub rbDateCleared_CheckedChanged(sender As Object, e As EventArgs) Handles rbDateCleared.CheckedChanged
        If rbDateCleared.Checked Then
            qry = "DateCleared"
        Else
            qry = "ETA"
        End If
    End Sub


    Private Sub UIContainersByDepartment_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub cboClientDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClientDate.SelectedIndexChanged

    End Sub
#Region "Operations Dashboard"
    ''' <summary>
    ''' Async Sub: the caller gets control back at the first Await and cannot wait for completion or
    ''' see errors. The Clear and the command setup run before control returns. Only the two dates
    ''' are sent, with no pQuery.
    ''' </summary>
    Public Async Sub fillDTOpStaffTUEs()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsDashBoard.dtOperationStaffYear.Clear()
        Try


            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectOperationStaffTUEsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDatefrom", datefrom)
                    .Parameters.AddWithValue("pDateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Finally runs only after FillAsync finishes, so the connection stays open for the
            ' whole read.
            Await MySqlDataAdapter1.FillAsync(DsDashBoard.dtOperationStaffYear)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Fills dtShiplineStaff from mgtrptShippinglineReleaseStaffTUEsByPeriod, with the same async
    ''' pattern and two date parameters as fillDTOpStaffTUEs.
    ''' </summary>
    Public Async Sub fillDTShipLineStaffTUEs()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsDashBoard.dtShiplineStaff.Clear()
        Try


            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptShippinglineReleaseStaffTUEsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDatefrom", datefrom)
                    .Parameters.AddWithValue("pDateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Await MySqlDataAdapter1.FillAsync(DsDashBoard.dtShiplineStaff)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Fills dtCCVRToCleared from mgtCCVRToClearedAverage, with the same async pattern and two date
    ''' parameters.
    ''' </summary>
    Public Async Sub fillDTCCVRToClearedAverages()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsDashBoard.dtCCVRToCleared.Clear()
        Try


            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtCCVRToClearedAverage"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDatefrom", datefrom)
                    .Parameters.AddWithValue("pDateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Await MySqlDataAdapter1.FillAsync(DsDashBoard.dtCCVRToCleared)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
#End Region
    ''' <summary>
    ''' Fills dtClearedByQuarter from mgtrptSelectContainersByQuarter. Unlike the dashboard fills,
    ''' it also passes qry.
    ''' </summary>
    Public Async Sub fillDTQuarter()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByQuarter.Clear()
        Try

            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByQuarter"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Because it runs asynchronously on the shared adapter, another fill started before
            ' this finishes can replace SelectCommand while the read is in progress.
            Await MySqlDataAdapter1.FillAsync(dsManagement.dtClearedByQuarter)

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Fills dtClearedByClient from mgtrptSelectContainersByClients, with the same async pattern
    ''' and parameters as fillDTQuarter.
    ''' </summary>
    Public Async Sub fillDTAllClient()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByClient.Clear()
        Try

            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Await MySqlDataAdapter1.FillAsync(dsManagement.dtClearedByClient)

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

End Class
