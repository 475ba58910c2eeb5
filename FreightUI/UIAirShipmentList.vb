' Builds an air waybill report for a user-chosen date range and refreshes two report viewers with
' it. A preset combo fills the from/to date pickers, and a radio button pair picks whether the
' range applies to the cleared date or the ETA. Each fill method reads the pickers, runs a MySQL
' stored procedure with the dates and that choice, and loads the result into a typed dataset
' table. The report button first loads company details, a title row and a date row, then the
' waybill list, and refreshes the viewers last. All fill methods share one connection wrapper and
' one data adapter, so each one replaces the adapter's SelectCommand before it fills.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports FreightUI.loadsticombos
Imports LansaVex

Public Class UIAirShipmentList
    ''' <summary>
    ''' Connection wrapper shared by every query here; connect reports success, _cn is the
    ''' connection the commands use, and each Finally block closes it again.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Date-only bounds that each fill method rewrites from the pickers when it starts, so they
    ''' hold the range of the latest query rather than a value set once.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    Dim lb As New loadsticombos
    ''' <summary>
    ''' The order matters: the support tables (company details, title, date range) and the waybill
    ''' list must be filled before RefreshReport, or the viewers render stale or empty tables. The
    ''' fill called here is synchronous, so the data is in place when the refresh starts.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click

        companydetails()
        Title()
        ClientDates()
        fillDTClientTotal()
        ReportViewer3.RefreshReport()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Loads dtClearedByClientTotal30 for the picker range. Because the table is cleared first, a
    ''' failed query leaves it empty rather than mixed with rows from an earlier run. Any exception
    ''' is swallowed, so the caller gets no signal beyond the empty table.
    ''' </summary>
    Public Sub fillDT30()
        Dim com As New MySqlCommand
        ' .Date strips the time part, so a picker set to mid-afternoon still sends midnight of
        ' that day as the bound.
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByClientTotal30.Clear()
        Try
            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients30"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    ' pQuery carries the qry field, which tells the procedure which date column
                    ' the range applies to: DateCleared or ETA.
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                ' The adapter is shared with every other fill method, so its SelectCommand is
                ' replaced on each call and not kept between calls.
                Me.MySqlDataAdapter1.SelectCommand = com
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClientTotal30)
        Catch ex As Exception
        Finally
            ' Connection is only assigned when connect succeeds, so this check skips the close
            ' when no connection was opened.
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as fillDT30, aimed at the per-department procedure and the dtClearedByDept
    ''' table.
    ''' </summary>
    Public Sub fillDTDept()
        Dim com As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByDept.Clear()
        Try
            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByDeptName"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = com
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByDept)
        Catch ex As Exception
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtAirWaybillList, the table behind the report button; it is the only fill method that
    ''' the report button calls.
    ''' </summary>
    Public Sub fillDTClientTotal()
        Dim com As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtAirWaybillList.Clear()
        Try
            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "AirwaybillReport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = com
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtAirWaybillList)
        Catch ex As Exception
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern again, loading dtVesselClient from the per-vessel procedure.
    ''' </summary>
    Public Sub fillDTClientVessel()
        Dim com As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtVesselClient.Clear()
        Try
            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectVesselByClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = com
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtVesselClient)
        Catch ex As Exception
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Turns a preset name into a from/to pair on the pickers. It runs no query, so the report must
    ''' be requested again afterwards. Text matching is exact and case-sensitive, and any unlisted
    ''' text leaves both pickers untouched.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Try

            If cboClientDate.Text = "Today" Then
                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date
            ElseIf cboClientDate.Text = "This month" Then
                Dim firstDay As Integer = 1
                Dim numberOfDaysInThisMonth As Integer = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                ' Taking the last day from DaysInMonth handles month lengths and leap years: with
                ' Now.Month = 2 in a leap year the range ends on day 29.
                Dim firstDayOfThisMonth As New DateTime(Now.Year, Now.Month, 1)
                Dim lastDayOfThisMonth As New DateTime(Now.Year, Now.Month, numberOfDaysInThisMonth)
                dtpCFromDate.Value = firstDayOfThisMonth
                dtpCToDate.Value = lastDayOfThisMonth
            ElseIf cboClientDate.Text = "This month to date" Then
                Dim firstDay As Integer = 1
                Dim numberOfDaysInThisMonth As Integer = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim firstDayOfThisMonth As New DateTime(Now.Year, Now.Month, 1)
                ' The to-date presets end on today rather than on the last day of the period.
                Dim lastDayOfThisMonth As Date = Date.Today
                dtpCFromDate.Value = firstDayOfThisMonth
                dtpCToDate.Value = lastDayOfThisMonth
            ElseIf cboClientDate.Text = "Yesterday" Then
                Dim span As TimeSpan = New TimeSpan(1)
                Dim strDate As Date = Now.Date.Subtract(span)
                dtpCFromDate.Value = strDate
                dtpCToDate.Value = strDate
            ElseIf cboClientDate.Text = "Last month" Then
                Dim firstDay As Integer = 1
                ' January wraps back: Now.Month = 1 gives lastMonth 0, which becomes 12 with the
                ' year reduced by one, so the range covers all of the previous December.
                Dim lastMonth As Integer = Now.Month - 1
                Dim year As Integer
                If lastMonth = 0 Then
                    lastMonth = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If
                Dim firstDayOfThisMonth As New DateTime(year, lastMonth, 1)
                Dim numberOfDaysInThisMonth As Integer = System.DateTime.DaysInMonth(year, lastMonth)
                Dim lastDayOfLastMonth As New DateTime(year, lastMonth, numberOfDaysInThisMonth)
                dtpCFromDate.Value = firstDayOfThisMonth
                dtpCToDate.Value = lastDayOfLastMonth
            ElseIf cboClientDate.Text = "Next month" Then
                Dim firstDay As Integer = 1
                ' December wraps forward: Now.Month = 12 gives 13, which becomes 1 with the year
                ' increased by one.
                Dim lastMonth As Integer = Now.Month + 1
                Dim year As Integer
                If lastMonth > 12 Then
                    lastMonth = lastMonth - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                Dim firstDayOfNextMonth As New DateTime(year, lastMonth, 1)
                Dim numberOfDaysInThisMonth As Integer = System.DateTime.DaysInMonth(year, lastMonth)
                Dim lastDayOfNextMonth As New DateTime(year, lastMonth, numberOfDaysInThisMonth)
                dtpCFromDate.Value = firstDayOfNextMonth
                dtpCToDate.Value = lastDayOfNextMonth
            ElseIf cboClientDate.Text = "Next two months" Then
                Dim firstDay As Integer = 1
                ' The end month can run past the year: Now.Month = 11 gives 13, so the range ends
                ' on the last day of month 1 of next year.
                Dim lastMonth As Integer = Now.Month + 2
                Dim year As Integer
                If lastMonth > 12 Then
                    lastMonth = lastMonth - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                ' The start uses AddMonths rather than the wrapped values, and AddMonths rolls the
                ' year over itself. With Now.Month = 11 the start is day 1 of month 12 of this
                ' year.
                Dim firstDayOfNextMonth As DateTime = New DateTime(Now.Year, Now.Month, 1).AddMonths(1)
                Dim numberOfDaysInThisMonth As Integer = System.DateTime.DaysInMonth(year, lastMonth)
                Dim lastDayOfNextMonth As New DateTime(year, lastMonth, numberOfDaysInThisMonth)
                dtpCFromDate.Value = firstDayOfNextMonth
                dtpCToDate.Value = lastDayOfNextMonth
            ElseIf cboClientDate.Text = "This year" Then
                Dim firstDayOfThisYear As New DateTime(Now.Year, 1, 1)
                Dim lastDayOfThisYear As New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = firstDayOfThisYear
                dtpCToDate.Value = lastDayOfThisYear
            ElseIf cboClientDate.Text = "Last year" Then
                Dim firstDayOfThisYear As New DateTime(Now.Year - 1, 1, 1)
                Dim lastDayOfThisYear As New DateTime(Now.Year - 1, 12, 31)
                dtpCFromDate.Value = firstDayOfThisYear
                dtpCToDate.Value = lastDayOfThisYear
            ElseIf cboClientDate.Text = "This year to date" Then
                Dim firstDayOfThisYear As New DateTime(Now.Year, 1, 1)
                Dim lastDayOfThisYear As Date = Date.Today
                dtpCFromDate.Value = firstDayOfThisYear
                dtpCToDate.Value = lastDayOfThisYear
            ElseIf cboClientDate.Text = "Last year to date" Then
                Dim firstDayOfThisYear As New DateTime(Now.Year - 1, 1, 1)
                ' The end is today's calendar day one year back. AddYears maps day 29 of month 2
                ' to day 28 when last year had no leap day.
                Dim lastDayOfThisYear As Date = Date.Today.AddYears(-1)
                dtpCFromDate.Value = firstDayOfThisYear
                dtpCToDate.Value = lastDayOfThisYear
            ElseIf cboClientDate.Text = "First Quarter" Then
                ' The quarter presets always use the current year with fixed calendar-quarter
                ' bounds.
                Dim firstDayOfThisQuarter As New DateTime(Now.Year, 1, 1)
                Dim lastDayOfThisQuarter As New DateTime(Now.Year, 3, 31)
                dtpCFromDate.Value = firstDayOfThisQuarter
                dtpCToDate.Value = lastDayOfThisQuarter
            ElseIf cboClientDate.Text = "Second Quarter" Then
                Dim firstDayOfThisQuarter As New DateTime(Now.Year, 4, 1)
                Dim lastDayOfThisQuarter As New DateTime(Now.Year, 6, 30)
                dtpCFromDate.Value = firstDayOfThisQuarter
                dtpCToDate.Value = lastDayOfThisQuarter
            ElseIf cboClientDate.Text = "Third Quarter" Then
                Dim firstDayOfThisQuarter As New DateTime(Now.Year, 7, 1)
                Dim lastDayOfThisQuarter As New DateTime(Now.Year, 9, 30)
                dtpCFromDate.Value = firstDayOfThisQuarter
                dtpCToDate.Value = lastDayOfThisQuarter
            ElseIf cboClientDate.Text = "Fourth Quarter" Then
                Dim firstDayOfThisQuarter As New DateTime(Now.Year, 10, 1)
                Dim lastDayOfThisQuarter As New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = firstDayOfThisQuarter
                dtpCToDate.Value = lastDayOfThisQuarter
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads every row of companydetails into dsFreight for the report header. It uses plain SQL
    ''' text instead of a stored procedure and takes no date parameters.
    ''' </summary>
    Private Sub companydetails()
        Dim com As New MySqlCommand
        Try
            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = com
            End If
            Me.dsFreight.dtCompanyDetails.Clear()
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Stores the chosen range as the single row of dtDates so the report can print it. Clearing
    ''' first keeps exactly one row per run.
    ''' </summary>
    Public Sub ClientDates()
        Me.dsInvoice.dtDates.Clear()
        Try
            Dim t As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            Dim rowDates As DataRow = Me.dsInvoice.Tables("dtDates").NewRow()
            rowDates("datefrom") = dtpCFromDate.Value.Date
            rowDates("dateto") = dtpCToDate.Value.Date
            Me.dsInvoice.dtDates.Rows.Add(rowDates)
        Catch ex As Exception
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Writes the one-row report title from the radio buttons. The rbDateReceived test runs second,
    ''' so it wins if both are checked, and the title is empty if neither is checked.
    ''' </summary>
    Public Sub Title()
        Dim MessTitle As String = ""
        Me.DsReports.dtTitle.Clear()
        Try
            Dim t As DataColumn = Me.DsReports.Tables("dtTitle").Columns(0)
            Dim Title As DataRow = Me.DsReports.Tables("dtTitle").NewRow()
            If rbDateCleared.Checked = True Then
                MessTitle = "BY DATE CLEARED"
            End If
            If rbDateReceived.Checked = True Then
                MessTitle = "BY DATE RECEIVED"
            End If
            Title("Title") = MessTitle

            Me.DsReports.dtTitle.Rows.Add(Title)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Starts as DateCleared to match the default choice; the handler below is its only writer in
    ''' this code.
    ''' </summary>
    Dim qry As String = "DateCleared"
    ''' <summary>
    ''' Any state other than checked on rbDateCleared maps to ETA. The query choice therefore
    ''' follows this one button alone, while Title also reads rbDateReceived.
    ''' </summary>
    Private Sub rbDateCleared_CheckedChanged(sender As Object, e As EventArgs) Handles rbDateCleared.CheckedChanged
        If rbDateCleared.Checked Then
            qry = "DateCleared"
        Else
            qry = "ETA"
        End If
    End Sub

    Private Sub UIContainersByClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Async Sub returns no task, so a caller cannot await it. The method hands control back at the
    ''' Await while the table is still filling, and the Finally block closes the connection only
    ''' after FillAsync finishes.
    ''' </summary>
    Public Async Sub fillDTQuarter()
        Dim com As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtAirByQuarter.Clear()
        Try
            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAirShipmentByQuarter"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = com
            End If
            Await Me.MySqlDataAdapter1.FillAsync(Me.dsManagement.dtAirByQuarter)
        Catch ex As Exception
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same procedure with the same parameters into the same dtAirByQuarter table as
    ''' fillDTQuarter, with the same Async Sub behaviour.
    ''' </summary>
    Public Async Sub fillDTTotalExport()
        Dim com As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtAirByQuarter.Clear()
        Try
            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAirShipmentByQuarter"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                Me.MySqlDataAdapter1.SelectCommand = com
            End If
            Await Me.MySqlDataAdapter1.FillAsync(Me.dsManagement.dtAirByQuarter)
        Catch ex As Exception
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub
End Class
