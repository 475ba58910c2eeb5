' Builds a management report of staff updates. The user picks a date range, either typed into the
' two pickers or set from a preset in cboClientDate, and can pick a department. The report button
' then fills several typed dataset tables from MySQL stored procedures and refreshes two report
' viewers. Each fill method follows one pattern: it reads the pickers into datefrom/dateto, clears
' its target table, asks mycon for a connection, binds a stored-procedure command to the shared
' MySqlDataAdapter1, fills the table, and then closes the connection and disposes the command.
' btnReport is disabled when a run starts and is re-enabled only in fillDTUpdates' Finally block,
' so that call has to stay last.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIStaffUpdates
    ''' <summary>
    ''' Each query method takes mycon._cn as its command connection only after mycon.connect returns
    ''' True, and closes that connection again in its Finally block. No method leaves it open for
    ''' the next one.
    ''' </summary>
    Private mycon As New conn
    ''' <summary>
    ''' Every date-based fill overwrites these from the pickers before it queries, so they always
    ''' hold the range used by the most recent fill.
    ''' </summary>
    Dim datefrom, dateto As Date
    ''' <summary>
    ''' Disables the button so it cannot be clicked again during a run. It loads the header tables
    ''' (company details and the date row) and the data tables in sequence, and then refreshes the
    ''' viewers.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        btnReport.Enabled = False
        companydetails()
        ClientDates()
        fillDT30()
        fillDT5()
        fillDTClientVessel()
        fillDTUpdates()
        ' The viewers are refreshed only after every table above is filled. All of those calls are
        ' synchronous, so refreshing earlier would show the old or cleared tables.
        ReportViewer3.RefreshReport()
        ReportViewer1.RefreshReport()
    End Sub
    Private lb As New loadsticombos
    ''' <summary>
    ''' Passed unchanged as pQuery by every fill that takes that parameter. fillDTUpdates sends
    ''' pDeptId instead.
    ''' </summary>
    Dim qry As String = "DateCleared"
    Dim cb As New loadsticombos
    ''' <summary>
    ''' Holds 0 until a department is chosen in cboDepartment, and lnkRefresh resets it to 0. Only
    ''' fillDTUpdates sends it, as pDeptId.
    ''' </summary>
    Dim DeptId As Integer
    ''' <summary>
    ''' Fills dtClearedByClientTotal30 from mgtrptSelectContainersByClients30 for the picked range
    ''' and qry. The table is cleared first, so a failed query leaves no rows from the previous run,
    ''' and the error is shown in a message box.
    ''' </summary>
    Sub fillDT30()
        Dim cmd As New MySqlCommand
        ' .Date drops the time of day, so a picker showing 14:30 sends midnight of that day.
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByClientTotal30.Clear()
        Try

            ' When connect returns False, no command is bound, no message is shown, and the
            ' cleared table simply stays empty.
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients30"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                ' MySqlDataAdapter1 is shared by every query method, and its SelectCommand is
                ' replaced on each call. For that reason the fills run one after another rather
                ' than side by side.
                MySqlDataAdapter1.SelectCommand = cmd

                MySqlDataAdapter1.Fill(dsManagement.dtClearedByClientTotal30)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is assigned only after a successful connect, so this check avoids a null
            ' reference when connect failed. The close runs on both success and error.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for dtClearedByDept using mgtrptSelectContainersByDeptName. The Catch is empty,
    ''' so an error shows up only as an empty table, with no message.
    ''' </summary>
    Sub fillDTDept()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByDept.Clear()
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
                MySqlDataAdapter1.SelectCommand = cmd

            End If
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByDept)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtAirByMonth from mgtrptSelectAirShipmentByMonth for the picked range and qry. Errors
    ''' are caught silently.
    ''' </summary>
    Sub fillDTMonth()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtAirByMonth.Clear()
        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAirShipmentByMonth"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd

            End If
            MySqlDataAdapter1.Fill(dsManagement.dtAirByMonth)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtClearedByClient5 from mgtrptSelectContainersByClients5 for the picked range and qry.
    ''' Errors are reported in a message box.
    ''' </summary>
    Sub fillDT5()
        Dim cmd As New MySqlCommand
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

                MySqlDataAdapter1.Fill(dsManagement.dtClearedByClient5)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtAirByClient from mgtrptSelectAirShipmentByClients for the picked range and qry.
    ''' Errors are caught silently.
    ''' </summary>
    Sub fillDTClientTotal()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtAirByClient.Clear()
        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "mgtrptSelectAirShipmentByClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd

            End If
            MySqlDataAdapter1.Fill(dsManagement.dtAirByClient)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtVesselClient from mgtrptSelectVesselByClients for the picked range and qry. Errors
    ''' are reported in a message box.
    ''' </summary>
    Sub fillDTClientVessel()
        Dim cmd As New MySqlCommand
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

                MySqlDataAdapter1.Fill(dsManagement.dtVesselClient)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Turns a preset name into a from/to pair on the two pickers. The fills read the pickers, not
    ''' the combo, so a preset affects the report only through these assignments. Text that matches
    ''' no branch leaves the pickers unchanged, and any exception is swallowed.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Try

            If cboClientDate.Text = "Today" Then
                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date

            ElseIf cboClientDate.Text = "This month" Then
                Dim sdate As Date
                Dim edate As Date
                Dim sd As Integer
                Dim ed As Integer
                sd = 1
                ' DaysInMonth supplies the last day, so in a leap-year February the range runs
                ' from the 1st to the 29th.
                ed = DateTime.DaysInMonth(Now.Year, Now.Month)
                sdate = New DateTime(Now.Year, Now.Month, sd)
                edate = New DateTime(Now.Year, Now.Month, ed)
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate

            ElseIf cboClientDate.Text = "This month to date" Then
                Dim sdate As Date
                Dim edate As Date
                Dim sd As Integer
                Dim ed As Integer
                sd = 1
                ed = DateTime.DaysInMonth(Now.Year, Now.Month)
                sdate = New DateTime(Now.Year, Now.Month, sd)
                ' The end is today rather than the month's last day, so on the 17th the range is
                ' the 1st to the 17th of this month.
                edate = Date.Today
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate

            ElseIf cboClientDate.Text = "Yesterday" Then
                Dim yda As New TimeSpan(1)
                Dim sdate As Date
                sdate = Now.Date.Subtract(yda)
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = sdate

            ElseIf cboClientDate.Text = "Last month" Then
                Dim sdate As Date
                Dim edate As Date
                Dim sd As Integer
                Dim ed As Integer
                Dim yr As Integer
                Dim mn As Integer
                sd = 1
                ' In January this gives 0, which the next line turns into December of the previous
                ' year.
                mn = Now.Month - 1
                ' On a single-line If, both statements after Then belong to the Then part. So in
                ' January mn becomes 12 and the year drops by one, and in any other month the
                ' current year is kept.
                If mn = 0 Then mn = 12 : yr = Now.Year - 1 Else yr = Now.Year
                sdate = New DateTime(yr, mn, sd)
                ed = DateTime.DaysInMonth(yr, mn)
                edate = New DateTime(yr, mn, ed)
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate

            ElseIf cboClientDate.Text = "Next month" Then
                Dim sdate As Date
                Dim edate As Date
                Dim sd As Integer
                Dim ed As Integer
                Dim yr As Integer
                Dim mn As Integer
                sd = 1
                mn = Now.Month + 1
                ' In December mn is 13, which wraps to 1 and moves the year forward, giving
                ' January 1 to 31 of next year.
                If (mn > 12) Then
                    mn = mn - 12
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If
                sdate = New DateTime(yr, mn, sd)
                ed = DateTime.DaysInMonth(yr, mn)
                edate = New DateTime(yr, mn, ed)
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate

            ElseIf cboClientDate.Text = "Next two months" Then
                Dim sdate As Date
                Dim edate As Date
                Dim sd As Integer
                Dim ed As Integer
                Dim yr As Integer
                Dim mn As Integer
                sd = 1
                ' From November onward mn exceeds 12 and wraps into next year. For example, in
                ' November 13 becomes January of next year.
                mn = Now.Month + 2
                If (mn > 12) Then
                    mn = mn - 12
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If
                ' The start is built separately as the first of the current month plus one month.
                ' In November the range therefore runs from December 1 to January 31, across the
                ' year end.
                sdate = New DateTime(Now.Year, Now.Month, sd).AddMonths(1)
                ed = DateTime.DaysInMonth(yr, mn)
                edate = New DateTime(yr, mn, ed)
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate

            ElseIf cboClientDate.Text = "This year" Then
                Dim sdate As Date
                Dim edate As Date
                sdate = New DateTime(Now.Year, 1, 1)
                edate = New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate

            ElseIf cboClientDate.Text = "Last year" Then
                Dim sdate As Date
                Dim edate As Date
                sdate = New DateTime(Now.Year - 1, 1, 1)
                edate = New DateTime(Now.Year - 1, 12, 31)
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate


            ElseIf cboClientDate.Text = "This year to date" Then
                Dim sdate As Date
                Dim edate As Date
                sdate = New Date(Now.Year, 1, 1)
                ' Date.Today carries no time part, matching the midnight start value.
                edate = Date.Today
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate

            ElseIf cboClientDate.Text = "Last year to date" Then
                Dim sdate As Date
                Dim edate As Date
                sdate = New Date(Now.Year - 1, 1, 1)
                ' Same calendar day one year back. AddYears moves 29 February to 28 February when
                ' the earlier year is not a leap year.
                edate = Date.Today.AddYears(-1)
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate

            ElseIf cboClientDate.Text = "First Quarter" Then
                Dim sdate As Date
                Dim edate As Date
                ' The quarter presets always use the current year, whatever today's date is.
                sdate = New DateTime(Now.Year, 1, 1)
                edate = New DateTime(Now.Year, 3, 31)
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate

            ElseIf cboClientDate.Text = "Second Quarter" Then
                Dim sdate As Date
                Dim edate As Date
                sdate = New DateTime(Now.Year, 4, 1)
                edate = New DateTime(Now.Year, 6, 30)
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate

            ElseIf cboClientDate.Text = "Third Quarter" Then
                Dim sdate As Date
                Dim edate As Date
                sdate = New DateTime(Now.Year, 7, 1)
                edate = New DateTime(Now.Year, 9, 30)
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate

            ElseIf cboClientDate.Text = "Fourth Quarter" Then
                Dim sdate As Date
                Dim edate As Date
                sdate = New DateTime(Now.Year, 10, 1)
                edate = New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = sdate
                dtpCToDate.Value = edate

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reloads dtCompanyDetails with every row of the companydetails table using a plain text
    ''' query. It uses the same shared adapter and close-in-Finally steps as the fills, and reports
    ''' errors in a message box.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try

            ' Cleared inside the Try here, unlike the fills, which clear before it.
            dsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd

                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Stores the picked from/to dates as the single row of dtDates. The table is cleared first so
    ''' that repeated runs do not pile up rows. Any error, such as a missing column, is swallowed
    ''' and leaves the table empty.
    ''' </summary>
    Sub ClientDates()
        dsInvoice.dtDates.Clear()
        Try

            Dim col As Data.DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim nrow1 As DataRow = dsInvoice.Tables("dtDates").NewRow
            ' .Date again drops the time, so the stored range matches the one the fills send.
            nrow1("datefrom") = dtpCFromDate.Value.Date
            nrow1("dateto") = dtpCToDate.Value.Date
            dsInvoice.dtDates.Rows.Add(nrow1)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub UIContainersByClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cb.loaddepts(cboDepartment)
    End Sub

    Private Sub lnkRefresh_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        cb.loaddepts(cboDepartment)
        ' After the combo is reloaded, the next report sends pDeptId 0 rather than the department
        ' picked before.
        DeptId = 0
    End Sub

    Private Sub cboDepartment_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDepartment.SelectedIndexChanged
        Try
            ' If nothing is selected, or the item is not a dept, the cast or the member access
            ' throws. The exception is swallowed and DeptId keeps its previous value.
            DeptId = CType(cboDepartment.SelectedItem, dept).deptid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The fill runs to completion before control goes back to btnReport_Click, so the table is
    ''' filled before the reports are refreshed.
    ''' </summary>
    Public Sub fillDTUpdates()
        ' Fills dtStaffPeriodicUpdates from mgtrptSelectStaffUpdatesByPeriod for the picked range.
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsDashBoard.dtStaffPeriodicUpdates.Clear()
        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectStaffUpdatesByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    ' The only fill that sends DeptId instead of qry. The value is whatever the
                    ' department combo last set, or 0 by default.
                    .Parameters.AddWithValue("pDeptId", DeptId)
                End With
                MySqlDataAdapter1.SelectCommand = cmd

                MySqlDataAdapter1.Fill(dsDashBoard.dtStaffPeriodicUpdates)
            End If
        Catch ex As Exception
            ' Errors are shown in a message box. The Finally block still re-enables the button
            ' afterward.
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
            ' Because this sits in Finally, the report button comes back after success, an error,
            ' or a failed connect. btnReport_Click depends on this being its last call.
            btnReport.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other fills, this is an Async Sub. Control returns to the caller at the Await
    ''' before dtAirByQuarter is filled, and the caller has no task to wait on. The Finally block,
    ''' with its close and dispose, runs only after FillAsync completes.
    ''' </summary>
    Public Async Sub fillDTTotalExport()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtAirByQuarter.Clear()
        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    ' Queries mgtrptSelectAirShipmentByQuarter with the picked range and qry.
                    ' Errors are caught silently.
                    .CommandText = "mgtrptSelectAirShipmentByQuarter"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd

            End If
            Await MySqlDataAdapter1.FillAsync(dsManagement.dtAirByQuarter)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

End Class
