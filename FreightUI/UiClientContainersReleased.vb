' A Windows Forms report screen that runs MySQL stored procedures over a chosen date range, loads
' the results into typed dataset tables and then refreshes a set of ReportViewer controls. Combo
' boxes and buttons set the form-level filters ClientID, ShipLineID and DeptID, and each fill
' method reads the two date pickers when it runs. Every fill method follows one pattern: clear the
' target table, connect, run one procedure through the shared MySqlDataAdapter1, then close the
' connection in Finally. Exceptions are swallowed. The List* methods fill the date row and company
' details before the data tables, and refresh the viewers last so they render the new rows.
Imports LansaVex
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports Microsoft.Reporting.WinForms
Imports System.DateTime
Imports System.IO
Public Class UiClientContainersReleased
    ''' <summary>
    ''' Every query method calls connect on this object and only builds its command when that
    ''' returns True. The Finally blocks close whatever connection the command ended up holding.
    ''' </summary>
    Private mycon As New conn
    ''' <summary>
    ''' Overwritten from the pickers, with time of day removed, at the start of each date-range
    ''' fill, so they always hold the range of the most recent query.
    ''' </summary>
    Private datefrom, dateto As Date
    Dim lb As New loadsticombos
    Dim exeFolder As String = Path.GetDirectoryName(Application.ExecutablePath)
    ''' <summary>
    ''' These filters start at 0 and keep their values between events. The selection handlers set
    ''' them, and the fill methods read them as procedure parameters. btnAllClients and the client
    ''' and ship-line handlers reset them to 0 in pairs.
    ''' </summary>
    Dim DeptID As Integer = 0
    Dim ClientID As Integer = 0
    Dim ShipLineID As Integer = 0
    <Obsolete>
    Private Sub UIForwarderShipmentInfo_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        loadclients()
        loadShiplines()
        LoadDeptEmployees()
        Try
            ReportViewer4.LocalReport.ExecuteReportInCurrentAppDomain(AppDomain.CurrentDomain.Evidence)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LoadDeptEmployees()
        lb.loaddepts(cboDept)
    End Sub
    Private Sub loadclients()

        lb.loadclients(cboClients)
        Dim clientList As ArrayList
        ' The client object is built only so that selectclient can be called on it, with the
        ' current myuserid in its User argument.
        Dim objClient As New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "", New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0D, False, "", "", Date.MinValue, 0D)
        clientList = objClient.selectclient()
        ' Objects set here become the rows of lvListClients. Whichever of them are checked later
        ' drive fillMultiDeliveredDT, one query per checked client.
        lvListClients.SetObjects(clientList)
    End Sub
    Private Sub loadShiplines()

        lb.myshippinglines(cboLines, myuserid)
    End Sub
    Public Sub fillDT()
        Dim cmd As New MySqlCommand
        ' .Date removes the time of day, so a picker showing 14:30 on the 5th sends midnight of
        ' the 5th.
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        ' Fill adds rows to the table, so it is cleared first; otherwise results from earlier
        ' queries would pile up. Seven methods share this table and each one clears it, so only
        ' the last one called keeps its rows.
        DsReports.dtContainersReleased.Clear()
        Try


            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectContainersPackageReleased"
                    .CommandType = CommandType.StoredProcedure

                    ' The names passed to AddWithValue must match the stored procedure's parameter
                    ' names. A 0 in ClientID or ShipLineID is sent unchanged, and the procedure
                    ' decides what it means.
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pClientID", ClientID)
                    .Parameters.AddWithValue("pShipLineID", ShipLineID)


                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtContainersReleased)
            End If


        Catch ex As Exception

        Finally
            ' Connection stays Nothing when connect returned False, so only a command that was
            ' actually set up closes anything.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Works like fillDT, but fills dtContainersReleasedExWarehousing from its own procedure.
    ''' ListContainers refreshes the viewers afterwards.
    ''' </summary>
    Public Sub fillDTDateClearedExWarehousing()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsReports.dtContainersReleasedExWarehousing.Clear()
        Try


            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectExWarehousingContainersByDeliveryDate"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pClientID", ClientID)
                    .Parameters.AddWithValue("pShipLineID", ShipLineID)


                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtContainersReleasedExWarehousing)
            End If


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Takes no ship-line parameter, so only the dates and ClientID filter shortages. Unlike the
    ''' other fill methods, it refreshes its own viewer, rptShortages, after the Finally. The
    ''' refresh therefore runs even if the query failed, and then shows an empty table.
    ''' </summary>
    Public Sub fillDTShortages()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsTracking.dtShortages.Clear()
        Try


            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectPackageShortages"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pClientID", ClientID)


                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsTracking.dtShortages)
            End If


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        rptShortages.RefreshReport()
    End Sub
    ''' <summary>
    ''' Same pattern, with the result written to the airport table that ListContainers fills
    ''' alongside the sea-freight tables.
    ''' </summary>
    Public Sub fillDTAirWaybillsDateCleared()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsReports.dtContainersReleasedAirport.Clear()
        Try


            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectAirwayBillsClearedByClearingDate"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pClientID", ClientID)
                    .Parameters.AddWithValue("pShipLineID", ShipLineID)


                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtContainersReleasedAirport)
            End If


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Passes only the date range, so the client, ship-line and department selections have no
    ''' effect on this summary.
    ''' </summary>
    Public Sub fillImportSummary()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsFreight.dtClientImportSummary.Clear()
        Try


            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectClientImportSummary"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtClientImportSummary)
            End If


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs the export procedure with the same four parameters and writes into
    ''' dtContainersReleased. It replaces whatever rows fillDTDateCleared or the department and
    ''' job-type variants put there.
    ''' </summary>
    Public Sub fillDTDateClearedExport()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsReports.dtContainersReleased.Clear()
        Try


            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectContainersPackageReleasedByDeliveryDateExport"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pClientID", ClientID)
                    .Parameters.AddWithValue("pShipLineID", ShipLineID)


                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtContainersReleased)
            End If


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' It fills synchronously, so the rows are in place before it returns to its caller.
    ''' </summary>
    Public Sub fillDTDateCleared()

        ' ListContainers calls this one to fill dtContainersReleased.
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsReports.dtContainersReleased.Clear()
        Try


            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectContainersPackageReleasedByDeliveryDate2"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pClientID", ClientID)
                    .Parameters.AddWithValue("pShipLineID", ShipLineID)


                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtContainersReleased)
            End If


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Filters by DeptID in place of client and ship line. It writes to dtContainersReleased, so it
    ''' replaces the rows of the client-based queries.
    ''' </summary>
    Public Sub fillDTDateClearedByDept()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsReports.dtContainersReleased.Clear()
        Try


            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectDateDeliveredByDeptByDate"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)


                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtContainersReleased)
            End If


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same as fillDTDateClearedByDept, but runs the export procedure. It also clears and refills
    ''' dtContainersReleased.
    ''' </summary>
    Public Sub fillDTDateClearedByDeptExport()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsReports.dtContainersReleased.Clear()
        Try


            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectDateDeliveredByDeptByDateExport"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)


                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtContainersReleased)
            End If


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The job type text is passed to the procedure exactly as given, with no check.
    ''' ListContainersByJobType passes cboJobType.Text, so an empty combo sends an empty string.
    ''' </summary>
    Public Sub fillDTDateClearedByJobType(ByVal vJobType As String)
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsReports.dtContainersReleased.Clear()
        Try


            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectDateDeliveredByJobTypeByDate"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pJobType", vJobType)


                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtContainersReleased)
            End If


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Export form of fillDTDateClearedByJobType. It writes to the same table, so the last of the
    ''' two calls wins.
    ''' </summary>
    Public Sub fillDTDateClearedByJobTypeExport(ByVal vJobType As String)
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsReports.dtContainersReleased.Clear()
        Try


            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectDateDeliveredByJobTypeByDateExport"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pJobType", vJobType)


                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtContainersReleased)
            End If


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Keeps From at or before To by moving To forward. For example, picking From = 10th while To =
    ''' 5th sets To to the 10th. The handler runs only when the calendar drop-down closes.
    ''' </summary>
    Private Sub dtpcFrom_CloseUp(ByVal sender As Object, ByVal e As EventArgs) Handles dtpCFromDate.CloseUp
        Try
            If dtpCToDate.Value < dtpCFromDate.Value Then
                dtpCToDate.Value = dtpCFromDate.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirror rule for the To picker: a To date earlier than From pulls From back to the same date.
    ''' </summary>
    Private Sub dtpcTo_CloseUp(ByVal sender As Object, ByVal e As EventArgs) Handles dtpCToDate.CloseUp
        Try
            If dtpCToDate.Value < dtpCFromDate.Value Then

                dtpCFromDate.Value = dtpCToDate.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes a single row holding the picker range into dtDates, after clearing the table. Any
    ''' failure, such as a missing datefrom or dateto column, is swallowed and leaves the table
    ''' empty.
    ''' </summary>
    Public Sub ClientDates()
        dsInvoice.dtDates.Clear()
        Try
            Dim col As DataColumn = dsInvoice.Tables("dtDates").Columns(0)

            Dim dr As DataRow = dsInvoice.Tables("dtDates").NewRow
            dr("datefrom") = dtpCFromDate.Value.Date
            dr("dateto") = dtpCToDate.Value.Date
            dsInvoice.dtDates.Rows.Add(dr)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Reads the whole companydetails table. Unlike the fill methods, it clears dtCompanyDetails
    ''' only after connect succeeds, so a failed connection leaves the previous company rows in
    ''' place.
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
    ''' Order matters: the date row, company details and four data tables are filled synchronously
    ''' before any viewer refreshes. A refresh placed earlier would render stale or empty tables.
    ''' </summary>
    Private Sub ListContainers()
        Call ClientDates()
        Me.companydetails()
        fillDTDateCleared()
        fillDTAirWaybillsDateCleared()
        fillImportSummary()
        fillDTDateClearedExWarehousing()
        ReportViewer3.RefreshReport()
        ReportViewer2.RefreshReport()
        ReportViewer1.RefreshReport()
        ReportViewer4.RefreshReport()
        ReportViewer6.RefreshReport()
        ReportViewer8.RefreshReport()
    End Sub
    ''' <summary>
    ''' Fills only dtContainersReleased, by department, and refreshes four viewers. The airport,
    ''' import-summary and ex-warehousing tables, and ReportViewer6 and ReportViewer8, keep whatever
    ''' they held before.
    ''' </summary>
    Private Sub ListContainersByDept()
        Call ClientDates()
        Me.companydetails()
        fillDTDateClearedByDept()
        ReportViewer3.RefreshReport()
        ReportViewer2.RefreshReport()
        ReportViewer1.RefreshReport()
        ReportViewer4.RefreshReport()
    End Sub
    ''' <summary>
    ''' Same as ListContainersByDept, but filters by the job type text currently in cboJobType.
    ''' </summary>
    Private Sub ListContainersByJobType()
        Call ClientDates()
        Me.companydetails()
        fillDTDateClearedByJobType(cboJobType.Text)
        ReportViewer3.RefreshReport()
        ReportViewer2.RefreshReport()
        ReportViewer1.RefreshReport()
        ReportViewer4.RefreshReport()
    End Sub
    ''' <summary>
    ''' This handles SelectionChangeCommitted, so it runs only on a user's pick, not when
    ''' loadclients refills the list. The items must be LansaVex.client objects.
    ''' </summary>
    Private Sub cboClients_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboClients.SelectionChangeCommitted
        ' This line has no Try, so an item of another type throws an InvalidCastException out of
        ' the handler.
        ClientID = CType(Me.cboClients.SelectedItem, LansaVex.client).clientid
        ShipLineID = 0
        loadShiplines()
        ' A client id of 0 or less only resets the filters; no reports are reloaded.
        If ClientID > 0 Then
            ListContainers()
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRefreshClient.Click
        ' Does nothing when both filters are 0. The unfiltered load goes through btnAllClients.
        ' Beyond ListContainers, this handler also reloads the shortages report.
        If ClientID > 0 Or ShipLineID > 0 Then
            ListContainers()
            fillDTShortages()
        End If

    End Sub

    ''' <summary>
    ''' Maps preset text to a From/To range, matching the text exactly; text with no matching branch
    ''' leaves the pickers unchanged. It only sets the pickers and does not query, so reports reload
    ''' only on a later selection or button click. Any exception, such as a date outside the picker
    ''' limits, is swallowed.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Dim NumDays, MonthNum, days As Integer
        Dim FirstDayTwo, lastdaytwo As Date
        Try
            If cboClientDate.Text = "Today" Then
                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date

            ElseIf cboClientDate.Text = "This month" Then
                NumDays = 1
                ' DaysInMonth gives the last day, so a month with 30 days produces the range 1st
                ' to 30th.
                days = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                FirstDayTwo = New DateTime(Now.Year, Now.Month, 1)
                lastdaytwo = New DateTime(Now.Year, Now.Month, days)
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo
            ElseIf cboClientDate.Text = "This month to date" Then
                NumDays = 1
                days = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                FirstDayTwo = New DateTime(Now.Year, Now.Month, 1)
                lastdaytwo = System.DateTime.Today
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo
            ElseIf cboClientDate.Text = "Yesterday" Then
                Dim days1 As TimeSpan = New TimeSpan(1)

                FirstDayTwo = Now.Date.Subtract(days1)
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = FirstDayTwo
            ElseIf cboClientDate.Text = "Last month" Then
                NumDays = 1
                ' January gives 0 here, which the next lines turn into December of the previous
                ' year.
                MonthNum = Microsoft.VisualBasic.DateAndTime.Now.Month - 1
                Dim yearx As Integer
                If MonthNum = 0 Then
                    MonthNum = 12
                    yearx = Now.Year - 1
                Else
                    yearx = Now.Year
                End If
                FirstDayTwo = New DateTime(yearx, MonthNum, 1)
                days = System.DateTime.DaysInMonth(yearx, MonthNum)
                lastdaytwo = New DateTime(yearx, MonthNum, days)
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo
            ElseIf cboClientDate.Text = "Next month" Then
                NumDays = 1
                ' December gives 13, which becomes January of the next year.
                MonthNum = Microsoft.VisualBasic.DateAndTime.Now.Month + 1
                Dim yearx As Integer
                If MonthNum > 12 Then
                    MonthNum = MonthNum - 12
                    yearx = Now.Year + 1
                Else
                    yearx = Now.Year
                End If
                FirstDayTwo = New DateTime(yearx, MonthNum, 1)
                days = System.DateTime.DaysInMonth(yearx, MonthNum)
                lastdaytwo = New DateTime(yearx, MonthNum, days)
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo
            ElseIf cboClientDate.Text = "Next two months" Then
                NumDays = 1
                ' The range starts on the first of next month and ends at the end of the month two
                ' ahead. For example, in November, MonthNum 13 becomes January of next year, and
                ' the range is 1 December to 31 January.
                MonthNum = Microsoft.VisualBasic.DateAndTime.Now.Month + 2
                Dim yearx As Integer
                If MonthNum > 12 Then
                    MonthNum = MonthNum - 12
                    yearx = Now.Year + 1
                Else
                    yearx = Now.Year
                End If
                ' AddMonths handles the year rollover for the start date, so December gives 1
                ' January of the next year even though Now.Year is used here.
                FirstDayTwo = New DateTime(Now.Year, Now.Month, 1).AddMonths(1)
                days = System.DateTime.DaysInMonth(yearx, MonthNum)
                lastdaytwo = New DateTime(yearx, MonthNum, days)
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo
            ElseIf cboClientDate.Text = "This year" Then
                FirstDayTwo = New DateTime(Now.Year, 1, 1)
                lastdaytwo = New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo
            ElseIf cboClientDate.Text = "Last year" Then
                FirstDayTwo = New DateTime(Now.Year - 1, 1, 1)
                lastdaytwo = New DateTime(Now.Year - 1, 12, 31)
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo
            ElseIf cboClientDate.Text = "This year to date" Then
                FirstDayTwo = New DateTime(Now.Year, 1, 1)
                lastdaytwo = System.DateTime.Today
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo
            ElseIf cboClientDate.Text = "Last year to date" Then
                FirstDayTwo = New DateTime(Now.Year - 1, 1, 1)
                ' AddYears(-1) on 29 February returns 28 February of the previous year.
                lastdaytwo = System.DateTime.Today.AddYears(-1)
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo

            ElseIf cboClientDate.Text = "First Quarter" Then

                ' The quarter presets use fixed calendar quarters of the current year, whatever
                ' today's date is.
                FirstDayTwo = New DateTime(Now.Year, 1, 1)
                lastdaytwo = New DateTime(Now.Year, 3, 31)
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo
            ElseIf cboClientDate.Text = "Second Quarter" Then

                FirstDayTwo = New DateTime(Now.Year, 4, 1)
                lastdaytwo = New DateTime(Now.Year, 6, 30)
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo
            ElseIf cboClientDate.Text = "Third Quarter" Then

                FirstDayTwo = New DateTime(Now.Year, 7, 1)
                lastdaytwo = New DateTime(Now.Year, 9, 30)
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo
            ElseIf cboClientDate.Text = "Fourth Quarter" Then

                FirstDayTwo = New DateTime(Now.Year, 10, 1)
                lastdaytwo = New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = FirstDayTwo
                dtpCToDate.Value = lastdaytwo
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears both filters and reloads everything, including shortages. The procedures receive 0
    ''' for client and ship line.
    ''' </summary>
    Private Sub btnAllClients_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAllClients.Click
        ClientID = 0
        ShipLineID = 0
        ListContainers()
        fillDTShortages()
    End Sub

    Private Sub cboLines_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboLines.SelectionChangeCommitted
        Try

            ' Resetting ClientID keeps the reports filtered by ship line alone. Because this body
            ' sits inside a Try, a failed cast is swallowed, unlike in the client handler.
            ClientID = 0
            ' Items in cboLines must be LansaVex.shippingline objects.
            ShipLineID = CType(Me.cboLines.SelectedItem, LansaVex.shippingline).shippinglineid
            ' Reloads the client combo and list, including lvListClients, whose checked items feed
            ' fillMultiDeliveredDT.
            loadclients()
            If ShipLineID > 0 Then
                ListContainers()

            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboDept_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDept.SelectionChangeCommitted
        ' Expects dept objects in cboDept; a cast failure is not caught. No check on the id is
        ' made, so ListContainersByDept runs for any selection.
        DeptID = CType(Me.cboDept.SelectedItem, LansaVex.dept).deptid
        ListContainersByDept()
    End Sub

    Private Sub cboDept_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDept.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' No filter field is stored; ListContainersByJobType reads cboJobType.Text directly.
    ''' </summary>
    Private Sub cboJobType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboJobType.SelectionChangeCommitted
        ListContainersByJobType()
    End Sub
    ''' <summary>
    ''' Runs the procedure once per checked client, using the picker dates directly rather than the
    ''' datefrom and dateto fields. Each Fill adds to dtBOELevel, so the table ends up holding the
    ''' rows of all checked clients. With no clients checked it is left cleared and empty.
    ''' </summary>
    Public Sub fillMultiDeliveredDT()

        Dim cmd As New MySqlCommand


        Try
            dsTracking.dtBOELevel.Clear()
            For Each client As LansaVex.client In Me.lvListClients.CheckedObjects
                If mycon.connect Then

                    ' The same command is reused on every pass; only its parameters change between
                    ' clients.
                    With cmd
                        .Connection = mycon._cn
                        .CommandText = "selectDeliveredBLDetailsWELTAREL"
                        .CommandType = CommandType.StoredProcedure

                        .Parameters.AddWithValue("pClientID", client.clientid)
                        .Parameters.AddWithValue("pdatefrom", Me.dtpCFromDate.Value.Date)
                        .Parameters.AddWithValue("pdateto", Me.dtpCToDate.Value.Date)

                    End With
                    MySqlDataAdapter1.SelectCommand = cmd
                    MySqlDataAdapter1.Fill(dsTracking.dtBOELevel)
                End If
                ' Parameters are removed after each client; otherwise the next pass would add a
                ' second set of parameters with the same names.
                cmd.Parameters.Clear()
            Next

        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()
        End Try
    End Sub
    Private Sub btnSelectedPending_Click(sender As Object, e As EventArgs) Handles btnSelectedPending.Click
        ' Fills the multi-client table before the company and date tables, and refreshes
        ' ReportViewer7 last, once all three are in place. This path ignores the ClientID and
        ' ShipLineID filters and uses the checked clients instead.
        fillMultiDeliveredDT()
        companydetails()
        ClientDates()
        ReportViewer7.RefreshReport()
    End Sub

End Class
