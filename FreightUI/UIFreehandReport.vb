' Builds a period report screen: the user picks a preset period or two dates, and Report reloads
' every table from MySQL stored procedures for that range, then refreshes five report viewers.
' Each fill method follows one pattern. It clears its target table, points the shared command _cm
' at mycon's connection with a procedure name and date parameters, hands _cm to the shared adapter
' and fills. Its Finally block then clears the parameters and closes the connection. Because _cm
' and MySqlDataAdapter1 are shared, the fills run one after another, which Report does. Date
' presets set the pickers and click btnRefresh, which calls Report, and each viewer's refresh
' event also calls Report.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIFreehandReport
    Private datefrom As Date
    Private dateto As Date
    ''' <summary>
    ''' Single command object reused by every fill method; each fill reconfigures it, and its
    ''' Finally block strips the parameters so the next procedure starts without leftovers.
    ''' </summary>
    Private _cm As New MySqlCommand
    ''' <summary>
    ''' Passed as pClientID to the three export procedures; Report resets it to 0 before every load.
    ''' </summary>
    Dim clientID As Integer = 0
    Private dType As String
    ''' <summary>
    ''' Its connect result decides whether a query is set up, and its _cn connection is attached to
    ''' _cm.
    ''' </summary>
    Private mycon As New conn
    ''' <summary>
    ''' Sets the period combo to its month preset and loads the report at once, so the form opens
    ''' with data.
    ''' </summary>
    Private Sub UIFreehandReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboDate.Text = "This month"
        Report()
    End Sub
    Private Sub loadStatus()
        Dim sti As New loadsticombos
        sti.loadFreeHandShipmentStatus(cboFreeHandStatus)
    End Sub
    ''' <summary>
    ''' Replaces the contents of dtDates with one row holding both picker dates with the time part
    ''' dropped, so the data set carries the range being reported. Errors are swallowed.
    ''' </summary>
    Sub Dates()
        Try
            DsInvoice.dtDates.Clear()
            Dim irow As DataColumn = DsInvoice.Tables("dtDates").Columns(0)
            Dim drow As DataRow = DsInvoice.Tables("dtDates").NewRow
            drow("datefrom") = dtpfrom.Value.Date
            drow("dateto") = dtpto.Value.Date
            DsInvoice.dtDates.Rows.Add(drow)
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Runs every load step in a fixed order: range and title rows first, then each stored
    ''' procedure fill, then a refresh of all five viewers so they show the new tables. Each step
    ''' catches its own errors, so one failed query does not stop the later ones.
    ''' </summary>
    Sub Report()
        clientID = 0
        Dates()
        ExpectedTitle()
        fillDT()
        fillPickUpDT()
        fillGroupage()
        fillConsoLeads()
        fillAllReportsSum()
        fillFilesCleared()
        fillExportByLogDate()
        fillExportSummary()
        fillShipped()

        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
        ReportViewer3.RefreshReport()
        ReportViewer4.RefreshReport()
        rptAllPeriodicReports.RefreshReport()

    End Sub
    ''' <summary>
    ''' Replaces dtTitle with a single row holding the fixed heading text.
    ''' </summary>
    Sub ExpectedTitle()
        Try
            DsReports.dtTitle.Clear()
            Dim irow As DataColumn = DsReports.Tables("dtTitle").Columns(0)
            Dim drow As DataRow = DsReports.Tables("dtTitle").NewRow
            drow("Title") = "FREE HAND REPORT"
            DsReports.dtTitle.Rows.Add(drow)
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Template shared by the fill methods below: clear the target table, attach the connection,
    ''' name the stored procedure, pass the picker dates as pdatefrom and pdateto, then let the
    ''' adapter fill. AddWithValue appends, so without the parameter clear in Finally the next fill
    ''' would send duplicate parameter names.
    ''' </summary>
    Sub fillDT()
        Try
            dsNorrarix.dtFreeHand.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectFreeHandItemsByDateReceived"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsNorrarix.dtFreeHand)
        Catch ex As Exception
        Finally
            ' Runs on success and failure alike, returning the shared command to an empty,
            ' disconnected state for the next fill.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Sub fillGroupage()
        Try
            dsNorrarix.dtConsoReports.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectConsoGroupage"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsNorrarix.dtConsoReports)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Sub fillConsoLeads()
        Try
            dsNorrarix.dtConsoReportsLeads.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectConsoLeadReportItems"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsNorrarix.dtConsoReportsLeads)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Sub fillAllReportsSum()
        Try
            dsNorrarix.dtConsoReportsSum.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectConsoReportSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsNorrarix.dtConsoReportsSum)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Sub fillFilesCleared()
        ' This procedure works on a whole calendar month taken from dtpfrom and ignores dtpto: a
        ' from date of 20 May gives 1 May to 1 June.
        Dim firstdayofmonth As New DateTime(dtpfrom.Value.Year, dtpfrom.Value.Month, 1)
        Try
            dsNorrarix.dtConsoCleared.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "ConsoJobsCleared"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", firstdayofmonth)
                    ' DateAdd keeps day 1, so the upper bound is the first day of the next month;
                    ' December rolls over to January of the next year.
                    .Parameters.AddWithValue("pdateto", DateAdd(DateInterval.Month, 1, firstdayofmonth))
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsNorrarix.dtConsoCleared)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Sub fillPickUpDT()
        Try
            dsNorrarix.dtPickUp.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectPickUpItemsByDateReceived"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsNorrarix.dtPickUp)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Maps each preset period name to a from/to pair on the pickers and then clicks Refresh, which
    ''' calls Report. Text that matches no preset changes nothing. The handler is wired to two combo
    ''' events.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted, cboDate.SelectedIndexChanged
        Try
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim _FirstDayThisMonth As Integer = 1
                ' DaysInMonth returns 28 to 31 for the current month and year, so February of a
                ' leap year ends on the 29th.
                Dim _LastDayThisMonth As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim _FirstDayThisMonthDate As New DateTime(Now.Year, Now.Month, 1)
                Dim _LastDayThisMonthDate As New DateTime(Now.Year, Now.Month, _LastDayThisMonth)

                dtpfrom.Value = _FirstDayThisMonthDate
                dtpto.Value = _LastDayThisMonthDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim _FirstDayThisMonth As Integer = 1
                Dim _LastDayThisMonth As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim _FirstDayThisMonthDate As New DateTime(Now.Year, Now.Month, 1)
                Dim _ThisMonthToDate As Date = Date.Today()
                dtpfrom.Value = _FirstDayThisMonthDate
                dtpto.Value = _ThisMonthToDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim span As New TimeSpan(1)
                Dim yesterday As Date = Now.Date.Subtract(span)
                dtpfrom.Value = yesterday
                dtpto.Value = yesterday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim _FirstDayLastMonth As Integer = 1
                ' Subtracting one from January gives 0, which is mapped to December of the
                ' previous year below; in March it is simply February of this year.
                Dim _LastMonth As Integer = Now.Month - 1
                Dim _LastDayLastMonth As Integer
                Dim _Year As Integer
                If _LastMonth = 0 Then
                    _LastMonth = 12
                    _Year = Now.Year - 1
                Else
                    _Year = Now.Year
                End If
                Dim _FirstDayLastMonthDate As New DateTime(_Year, _LastMonth, 1)
                _LastDayLastMonth = DateTime.DaysInMonth(_Year, _LastMonth)
                Dim _LastDayLastMonthDate As New DateTime(_Year, _LastMonth, _LastDayLastMonth)

                dtpfrom.Value = _FirstDayLastMonthDate
                dtpto.Value = _LastDayLastMonthDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                ' Whole calendar year, 1 January to 31 December, regardless of today's date.
                dtpfrom.Value = New DateTime(Now.Year, 1, 1)
                dtpto.Value = New DateTime(Now.Year, 12, 31)
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                dtpfrom.Value = New DateTime((Now.Year - 1), 1, 1)
                dtpto.Value = New DateTime((Now.Year - 1), 12, 31)
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                dtpfrom.Value = New DateTime(Now.Year, 1, 1)
                dtpto.Value = Date.Today()
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                dtpfrom.Value = New DateTime((Now.Year - 1), 1, 1)
                ' The end is today's date one year back; 15 March gives 1 January to 15 March of
                ' last year, and AddYears turns 29 February into 28 February.
                dtpto.Value = Date.Today.AddYears(-1)
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Keeps the range ordered after picking a from date: if it passes the to date, the to date
    ''' moves up to match.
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
    ''' Mirror of the check above: a to date earlier than the from date pulls the from date back to
    ''' it.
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
    ''' Same fill pattern with a third parameter, pClientID, taken from clientID, which Report has
    ''' just reset to 0.
    ''' </summary>
    Sub fillExportSummary()
        Try
            dsNorrarix.dtExportLogDateSummary.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectContainerExportByDateSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsNorrarix.dtExportLogDateSummary)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same client-filtered pattern, filling dtExportByLogDate.
    ''' </summary>
    Sub fillExportByLogDate()
        Try
            dsNorrarix.dtExportByLogDate.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectExportShipmentByLogDateContGrp"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsNorrarix.dtExportByLogDate)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same client-filtered pattern, filling dtExportShipped.
    ''' </summary>
    Sub fillShipped()
        Try
            dsNorrarix.dtExportShipped.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectExportShipSideContainersByDateContGrp"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsNorrarix.dtExportShipped)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Every preset on the date combo ends here through PerformClick, so the combo and the button
    ''' share one reload path.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Report()
    End Sub

    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Each viewer's refresh event reloads all tables, not just its own; only this handler wraps
    ''' the call in a Try.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        Try
            Report()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ReportViewer2_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer2.ReportRefresh
        Report()
    End Sub

    Private Sub ReportViewer3_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer3.ReportRefresh
        Report()
    End Sub

    Private Sub ReportViewer4_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer4.ReportRefresh
        Report()
    End Sub

    Private Sub rptAllPeriodicReports_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles rptAllPeriodicReports.ReportRefresh
        Report()
    End Sub
End Class
