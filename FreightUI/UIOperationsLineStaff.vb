' Builds the staff workload dashboard for operations, shipping-line release and airport staff. It
' turns a date range into stored-procedure queries and loads the results into typed DataSet tables
' that two ReportViewer controls display. report() is the single entry point for the form load,
' the Report button and the viewer's refresh. It first copies the pickers into the datefrom/dateto
' fields and the dtDates row, then starts each fill. Every fill shares one connection wrapper and
' one data adapter, and each clears its target table before querying.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports LansaVex


Public Class UIOperationsLineStaff
    ''' <summary>
    ''' Shared by every fill method, which calls connect() before its query, uses _cn as the command
    ''' connection and closes that same connection in its Finally block.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Set only by ClientDates from the pickers; the airway-bill fills with the Year and ByDate
    ''' names read these fields, while the other dated fills read the pickers directly.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    Dim lb As New loadsticombos

    ''' <summary>
    ''' Builds the report once with whatever dates the pickers hold when the form opens.
    ''' </summary>
    Private Sub UIDashBoard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        report()
    End Sub

    ''' <summary>
    ''' Shared by the form load, the Report button and ReportViewer3's refresh event, so all three
    ''' rebuild every table from the current picker values.
    ''' </summary>
    Private Sub report()
        ' Must run first because fillDAirportStaffYear and fillDAirportStaffYearByDate read the
        ' datefrom/dateto fields that this call sets.
        ClientDates()

        ' The fills are Async Sub and are not awaited here, so each returns to this method at its
        ' first Await and the next one starts straight away.
        fillDTOpStaffTUEs()
        fillDTOpStaffBLs()
        fillDTShpLineRelStaffTUEsPeriod()
        fillDTLineReleaseStaffBLs()

        ' These three airway-bill fills all clear and load the same dtAirByStaff table.
        fillDAirportStaffYear()
        fillDTOpStaffTUEsByDate()
        fillDAirportStaffYearByDate()
        fillDAirportStaffPeriod()

        ' Both viewers are refreshed once the fills have been started, which is not necessarily
        ' after their queries finish.
        ReportViewer3.RefreshReport()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Stores the picked range as the only row of dtDates, so the report can show which period it
    ''' covers.
    ''' </summary>
    Sub ClientDates()
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        ' Clearing first keeps dtDates to one row however many times the report is rebuilt.
        Me.dsInvoice.dtDates.Clear()
        Try
            'Get date range for displaying the report
            Dim objcolumn As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            Dim row As DataRow = Me.dsInvoice.Tables("dtDates").NewRow()
            ' Only the date part is kept, so a picker holding a time still yields midnight bounds.
            row.Item("datefrom") = dtpCFromDate.Value.Date
            row.Item("dateto") = dtpCToDate.Value.Date
            Me.dsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilding on refresh makes the viewer's refresh button requery with the current dates
    ''' instead of redrawing stale tables.
    ''' </summary>
    Private Sub ReportViewer3_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer3.ReportRefresh
        report()
    End Sub

    ''' <summary>
    ''' Maps a named preset to a from/to pair and writes it into the two pickers; the report is not
    ''' rebuilt here, so the new range takes effect on the next report() call.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Try
            Dim dfrom As Date
            Dim dto As Date
            Dim numdays As Integer
            Dim monty As Integer
            Dim fromday As Integer
            ' Presets are matched by exact display text; any text not listed leaves both pickers
            ' unchanged.
            If cboClientDate.Text = "Today" Then
                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date
            ElseIf cboClientDate.Text = "This month" Then
                fromday = 1
                ' DaysInMonth gives the last day, e.g. 29 for month 2 of a leap year and 28
                ' otherwise.
                numdays = Date.DaysInMonth(Now.Year, Now.Month)
                dfrom = New DateTime(Now.Year, Now.Month, 1)
                dto = New DateTime(Now.Year, Now.Month, numdays)
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            ElseIf cboClientDate.Text = "This month to date" Then
                fromday = 1
                numdays = Date.DaysInMonth(Now.Year, Now.Month)
                dfrom = New DateTime(Now.Year, Now.Month, 1)
                dto = Date.Today
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            ElseIf cboClientDate.Text = "Yesterday" Then
                ' TimeSpan(1) is a single tick, so subtracting it from today's midnight lands just
                ' before midnight of the previous day; the .Date taken later by ClientDates and
                ' the fills trims that to yesterday.
                Dim oneday As New TimeSpan(1)
                dfrom = Now.Date.Subtract(oneday)
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dfrom
            ElseIf cboClientDate.Text = "Last month" Then
                fromday = 1
                ' Wraps January back to December of the previous year: month 1 gives 0, which
                ' becomes 12 with the year reduced by one.
                monty = Now.Month - 1
                Dim yr As Integer
                If monty = 0 Then
                    monty = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If
                dfrom = New DateTime(yr, monty, 1)
                numdays = Date.DaysInMonth(yr, monty)
                dto = New DateTime(yr, monty, numdays)
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            ElseIf cboClientDate.Text = "Next month" Then
                fromday = 1
                ' Wraps December forward: month 12 gives 13, which becomes 1 of the next year.
                monty = Now.Month + 1
                Dim yr As Integer
                If monty > 12 Then
                    monty = monty - 12
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If
                dfrom = New DateTime(yr, monty, 1)
                numdays = Date.DaysInMonth(yr, monty)
                dto = New DateTime(yr, monty, numdays)
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            ElseIf cboClientDate.Text = "Next two months" Then
                fromday = 1
                ' The end month is two ahead with the same wrap, e.g. month 11 gives 13, so the
                ' range ends on the last day of month 1 of the next year.
                monty = Now.Month + 2
                Dim yr As Integer
                If monty > 12 Then
                    monty = monty - 12
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If
                ' The start is the first of next month, built by AddMonths so it also crosses the
                ' year boundary, e.g. month 11 starts on the first of month 12.
                dfrom = New DateTime(Now.Year, Now.Month, 1).AddMonths(1)
                numdays = Date.DaysInMonth(yr, monty)
                dto = New DateTime(yr, monty, numdays)
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            ElseIf cboClientDate.Text = "This year" Then
                dfrom = New DateTime(Now.Year, 1, 1)
                dto = New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            ElseIf cboClientDate.Text = "Last year" Then
                dfrom = New DateTime((Now.Year - 1), 1, 1)
                dto = New DateTime((Now.Year - 1), 12, 31)
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            ElseIf cboClientDate.Text = "This year to date" Then
                dfrom = New DateTime(Now.Year, 1, 1)
                dto = Date.Today
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            ElseIf cboClientDate.Text = "Last year to date" Then
                dfrom = New DateTime((Now.Year - 1), 1, 1)
                ' AddYears(-1) keeps the same day and month a year back; on 29 February it gives
                ' 28 February, since the earlier year has no 29th.
                dto = Date.Today.AddYears(-1)
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            ElseIf cboClientDate.Text = "First Quarter" Then
                ' The quarter presets always use the current year with fixed calendar bounds.
                dfrom = New DateTime((Now.Year), 1, 1)
                dto = New DateTime((Now.Year), 3, 31)
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            ElseIf cboClientDate.Text = "Second Quarter" Then
                dfrom = New DateTime((Now.Year), 4, 1)
                dto = New DateTime((Now.Year), 6, 30)
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            ElseIf cboClientDate.Text = "Third Quarter" Then
                dfrom = New DateTime((Now.Year), 7, 1)
                dto = New DateTime((Now.Year), 9, 30)
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            ElseIf cboClientDate.Text = "Fourth Quarter" Then
                dfrom = New DateTime((Now.Year), 10, 1)
                dto = New DateTime((Now.Year), 12, 31)
                dtpCFromDate.Value = dfrom
                dtpCToDate.Value = dto
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies the current picker range by rebuilding every table.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        report()
    End Sub

    ''' <summary>
    ''' Each fill method follows the same pattern: clear the target table, build a stored-procedure
    ''' command on the shared connection, hand it to the shared adapter, await the fill, then close
    ''' the connection and dispose the command.
    ''' </summary>
    Public Async Sub fillDAirportStaffYear()
        Dim sc As New MySqlCommand
        ' The table is cleared before the Try, so a failed query leaves it empty rather than
        ' holding the previous range's rows.
        Me.DsManagement.dtAirByStaff.Clear()
        Try
            ' If connect() returns False the adapter's SelectCommand is not replaced, so FillAsync
            ' still runs with whatever command the adapter held before.
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAirwaybillStaffPkgsByDate"
                    .CommandType = CommandType.StoredProcedure
                    ' Uses the fields set by ClientDates rather than reading the pickers.
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                End With
                ' MySqlDataAdapter1 is shared by every fill, so each call replaces the command the
                ' previous one assigned.
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(DsManagement.dtAirByStaff)
        Catch ex As Exception
        Finally
            ' The connection may still be Nothing if connect() failed before it was assigned, so
            ' it is checked before closing.
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads bill-of-lading counts per line-release staff member for the picked period into
    ''' dtLineStaffPeriod.
    ''' </summary>
    Public Async Sub fillDTLineReleaseStaffBLs()
        Dim sc As New MySqlCommand
        Me.dsDashBoard.dtLineStaffPeriod.Clear()
        Try
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptShippingLineReleseStaffBLs"
                    .CommandType = CommandType.StoredProcedure
                    ' Reads the pickers directly, so it uses the same dates ClientDates stored
                    ' provided the pickers were not changed in between.
                    .Parameters.AddWithValue("pDatefrom", dtpCFromDate.Value.Date)
                    .Parameters.AddWithValue("pDateto", dtpCToDate.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(dsDashBoard.dtLineStaffPeriod)
        Catch ex As Exception
        Finally
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same procedure with the same parameters and target table as fillDAirportStaffYear,
    ''' so a successful run leaves dtAirByStaff with the same rows.
    ''' </summary>
    Public Async Sub fillDAirportStaffYearByDate()
        Dim sc As New MySqlCommand
        Me.DsManagement.dtAirByStaff.Clear()
        Try
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAirwaybillStaffPkgsByDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                End With
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(DsManagement.dtAirByStaff)
        Catch ex As Exception
        Finally
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Sends no date parameters, so its result cannot follow the picked range.
    ''' </summary>
    Public Async Sub fillDTShortages()
        Dim sc As New MySqlCommand
        Me.dsDashBoard.dtShortages.Clear()
        Try
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptShortagesByYear"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(dsDashBoard.dtShortages)
        Catch ex As Exception
        Finally
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Takes no parameters; the rows depend only on the stored procedure.
    ''' </summary>
    Public Async Sub fillDTImportClients()
        Dim sc As New MySqlCommand
        Me.dsDashBoard.dtImportClients.Clear()
        Try
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectImportClientsSumYear"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(dsDashBoard.dtImportClients)
        Catch ex As Exception
        Finally
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Takes no parameters and fills dtStaffUpdates.
    ''' </summary>
    Public Async Sub fillDTStaffUpdates()
        Dim sc As New MySqlCommand
        Me.dsDashBoard.dtStaffUpdates.Clear()
        Try
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectStaffUpdates"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(dsDashBoard.dtStaffUpdates)
        Catch ex As Exception
        Finally
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads per-staff figures for operations staff in the picked period into dtOperationStaffYear,
    ''' despite the table's name.
    ''' </summary>
    Public Async Sub fillDTOpStaffTUEs()
        Dim sc As New MySqlCommand
        Me.dsDashBoard.dtOperationStaffYear.Clear()
        Try
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectOperationStaffTUEsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpCFromDate.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpCToDate.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(dsDashBoard.dtOperationStaffYear)
        Catch ex As Exception
        Finally
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads bill-of-lading figures per operations staff member for the picked period into
    ''' dtOperationStaffPeriod.
    ''' </summary>
    Public Async Sub fillDTOpStaffBLs()
        Dim sc As New MySqlCommand
        Me.dsDashBoard.dtOperationStaffPeriod.Clear()
        Try
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectOperationStaffBLs"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpCFromDate.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpCToDate.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(dsDashBoard.dtOperationStaffPeriod)
        Catch ex As Exception
        Finally
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads line-release staff figures for the picked period into dtShiplineStaff.
    ''' </summary>
    Public Async Sub fillDTShpLineRelStaffTUEsPeriod()
        Dim sc As New MySqlCommand
        Me.dsDashBoard.dtShiplineStaff.Clear()
        Try
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptShippinglineReleaseStaffTUEsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpCFromDate.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpCToDate.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(dsDashBoard.dtShiplineStaff)
        Catch ex As Exception
        Finally
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Uses a different procedure but clears and fills the same dtAirByStaff table as the two
    ''' airway-bill fills above, with bounds read from the pickers.
    ''' </summary>
    Public Async Sub fillDAirportStaffPeriod()
        Dim sc As New MySqlCommand
        Me.DsManagement.dtAirByStaff.Clear()
        Try
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAirwaybillStaffPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpCFromDate.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpCToDate.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(DsManagement.dtAirByStaff)
        Catch ex As Exception
        Finally
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Takes no date parameters; the rows depend only on the stored procedure.
    ''' </summary>
    Public Async Sub fillDTCCVR()
        Dim sc As New MySqlCommand
        Me.dsDashBoard.dtCCVR.Clear()
        Try
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectCCVRBy3Month"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(dsDashBoard.dtCCVR)
        Catch ex As Exception
        Finally
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Takes no parameters and fills dtSafeCCVR.
    ''' </summary>
    Public Async Sub fillDTCCVRStatus()
        Dim sc As New MySqlCommand
        Me.dsDashBoard.dtSafeCCVR.Clear()
        Try
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectCCVRDashStatus"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(dsDashBoard.dtSafeCCVR)
        Catch ex As Exception
        Finally
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Called by report(), yet it sends no date parameters, so dtOperationStaff does not change
    ''' with the picked range.
    ''' </summary>
    Public Async Sub fillDTOpStaffTUEsByDate()
        Dim sc As New MySqlCommand
        Me.dsDashBoard.dtOperationStaff.Clear()
        Try
            If mycon.connect() Then
                With sc
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectOperationStaffTUEsByDate"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = sc
            End If
            Await MySqlDataAdapter1.FillAsync(dsDashBoard.dtOperationStaff)
        Catch ex As Exception
        Finally
            If sc.Connection IsNot Nothing Then
                sc.Connection.Close()
            End If
            sc.Dispose()
        End Try
    End Sub
End Class
