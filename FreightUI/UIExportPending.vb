' A form that pulls export-shipment data from MySQL stored procedures into the typed datasets and
' shows it in three report viewers. The date range comes from the two pickers, set by hand or by a
' preset in cboDate, and the client filter comes from cboClients. Changing either one runs
' ShppedLogReport, which writes the range row and a title, fills several tables and then refreshes
' every viewer. Each fill method shares one command object, _cm, and MySqlDataAdapter1, so the
' fills run one after another. fillDT and fillExportByLogDate both write dtPendingExport, and the
' two title methods both write dtTitle, so whichever runs last decides what those tables hold.
Imports MySql.Data.MySqlClient
Imports LansaVex
Imports System.ComponentModel

Public Class UIExportPending
    Private datefrom, dateto As DateTime
    ''' <summary>
    ''' Shared by every fill method: each one resets Connection, CommandText and CommandType, and
    ''' its Finally block clears the parameters, so no value from an earlier call carries into the
    ''' next.
    ''' </summary>
    Private _cm As New MySqlCommand
    ''' <summary>
    ''' Passed as pClientID to the date-bound procedures. It stays 0 until a client is picked in
    ''' cboClients, and btnRefresh sets it back to 0.
    ''' </summary>
    Private clientID As Integer = 0
    Dim dType As String
    Dim mycon As New conn

    ''' <summary>
    ''' Loads the client list and picks the weekly preset, then fills the pending report and
    ''' refreshes the other two viewers.
    ''' </summary>
    Private Sub UIFreehandReport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        loadclients()
        cboDate.Text = "This Week"
        Me.Report()
        Me.ReportViewer2.RefreshReport()
        Me.ReportViewer3.RefreshReport()
    End Sub
    ''' <summary>
    ''' The combo is filled by loadsticombos, and its items are later cast to client in
    ''' cboClients_SelectionChangeCommitted.
    ''' </summary>
    Private Sub loadclients()
        Dim load As New loadsticombos
        load.loadclients(cboClients)
    End Sub

#Region "dates"

    ''' <summary>
    ''' Writes a single date-range row for the reports. Clearing first keeps the table to one row,
    ''' and only the date part of each picker is stored, so a time of day on a picker has no effect
    ''' here. Errors are swallowed.
    ''' </summary>
    Sub Dates()
        Try

            Me.DsInvoice.dtDates.Clear()
            Dim datesColumn As DataColumn = DsInvoice.Tables("dtDates").Columns(0)
            Dim row As DataRow = DsInvoice.Tables("dtDates").NewRow()
            row("datefrom") = Me.dtpfrom.Value.Date
            row("dateto") = Me.dtpto.Value.Date
            Me.DsInvoice.dtDates.Rows.Add(row)

        Catch ex As Exception

        Finally

        End Try

    End Sub

#End Region

#Region "ExpectedReport "

    ''' <summary>
    ''' Builds the pending report. It does not call Dates(), so dtDates keeps whatever range was
    ''' written last.
    ''' </summary>
    Sub Report()
        ExpectedTitle()
        fillDT()
        fillDTSummary()
        Me.ReportViewer1.RefreshReport()
    End Sub


    ''' <summary>
    ''' dtTitle holds one row, shared with ExpectedTitleShipped; each title method clears it and
    ''' writes its own heading, so the last one called wins.
    ''' </summary>
    Sub ExpectedTitle()
        Try
            Me.DsReports.dtTitle.Clear()
            Dim TitleColumn As DataColumn = Me.DsReports.Tables("dtTitle").Columns(0)
            Dim row As DataRow = Me.DsReports.Tables("dtTitle").NewRow()
            row("Title") = "DAILY EXPORT REPORT "
            Me.DsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception
        Finally

        End Try

    End Sub

    Sub ExpectedTitleShipped()
        Try
            Me.DsReports.dtTitle.Clear()
            Dim TitleColumn As DataColumn = Me.DsReports.Tables("dtTitle").Columns(0)
            Dim row As DataRow = Me.DsReports.Tables("dtTitle").NewRow()
            row("Title") = "CONTAINERS SHIPPED REPORT "
            Me.DsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Clear runs before the query. If Fill fails, the error is shown and the table stays
    ''' empty.
    ''' </summary>
    Sub fillDT()
        ' Runs a procedure with no parameters, so the rows do not depend on the pickers or
        ' clientID.
        Try
            Me.dsNorrarix.dtPendingExport.Clear()
            ' If connect returns false, the table stays cleared and no message is shown, but the
            ' Finally block still runs.
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectExportShipmentNotShipped1"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsNorrarix.dtPendingExport)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Clearing the parameters here matters, because the date-bound methods add theirs with
            ' AddWithValue on this same shared command and would otherwise pile up parameters left
            ' over from the last call.
            Me._cm.Parameters.Clear()
            If Me._cm.Connection IsNot Nothing Then Me._cm.Connection.Close()
            Me._cm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Like fillDT, this takes no date or client parameters and fills the summary table that
    ''' fillExportSummaryNotShipped also writes.
    ''' </summary>
    Sub fillDTSummary()
        Try
            Me.dsNorrarix.dtPendingExportSummary.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectContainerExportSummary"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsNorrarix.dtPendingExportSummary)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Me._cm.Parameters.Clear()
            If Me._cm.Connection IsNot Nothing Then Me._cm.Connection.Close()
            Me._cm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Takes only the two date parameters, with no client filter, and fills dtConsoReports.
    ''' </summary>
    Sub fillAllReportsDT()
        Try
            Me.dsNorrarix.dtConsoReports.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectConsoReportItems"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsNorrarix.dtConsoReports)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Me._cm.Parameters.Clear()
            If Me._cm.Connection IsNot Nothing Then Me._cm.Connection.Close()
            Me._cm.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Shipped containers between the picker dates for clientID. The time of day is dropped, so a
    ''' range of one day passes the same date twice.
    ''' </summary>
    Sub fillShipped()

        Try
            Me.dsNorrarix.dtExportShipped.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectExportShipSideContainersByDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsNorrarix.dtExportShipped)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Me._cm.Parameters.Clear()
            If Me._cm.Connection IsNot Nothing Then Me._cm.Connection.Close()
            Me._cm.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills dtPendingExport, the same table fillDT uses, with rows filtered by date range and
    ''' client, replacing whatever the pending report had loaded.
    ''' </summary>
    Sub fillExportByLogDate()
        Try
            Me.dsNorrarix.dtPendingExport.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectExportShipmentByLogDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsNorrarix.dtPendingExport)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Me._cm.Parameters.Clear()
            If Me._cm.Connection IsNot Nothing Then Me._cm.Connection.Close()
            Me._cm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same parameters as fillExportByLogDate, but the target table is dtExportByLogDate.
    ''' </summary>
    Sub fillExportByLogDateShipped()
        Try
            Me.dsNorrarix.dtExportByLogDate.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectExportShipmentByLogDateShipped"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsNorrarix.dtExportByLogDate)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Me._cm.Parameters.Clear()
            If Me._cm.Connection IsNot Nothing Then Me._cm.Connection.Close()
            Me._cm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Summary counterpart of fillShipped, with the same three parameters.
    ''' </summary>
    Sub fillShippedSummary()

        Try
            Me.dsNorrarix.dtShippedSummary.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectContainerExportShippedSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsNorrarix.dtShippedSummary)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Me._cm.Parameters.Clear()
            If Me._cm.Connection IsNot Nothing Then Me._cm.Connection.Close()
            Me._cm.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Writes dtPendingExportSummary, which fillDTSummary also fills without parameters, so the two
    ''' overwrite each other.
    ''' </summary>
    Sub fillExportSummaryNotShipped()
        Try
            Me.dsNorrarix.dtPendingExportSummary.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectExportByDateSummaryNotShipped"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsNorrarix.dtPendingExportSummary)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Me._cm.Parameters.Clear()
            If Me._cm.Connection IsNot Nothing Then Me._cm.Connection.Close()
            Me._cm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Summary by log date for the selected range and client.
    ''' </summary>
    Sub SelectExportByLogDateSummary()
        Try
            Me.dsNorrarix.dtExportLogDateSummary.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectExportByLogDateSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsNorrarix.dtExportLogDateSummary)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Me._cm.Parameters.Clear()
            If Me._cm.Connection IsNot Nothing Then Me._cm.Connection.Close()
            Me._cm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same parameters as SelectExportByLogDateSummary, but the procedure groups the result by
    ''' client and fills its own table.
    ''' </summary>
    Sub SelectExportByLogDateSummaryClient()
        Try
            Me.dsNorrarix.dtExportLogDateSummaryClient.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectExportByLogDateSummaryGrpClient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsNorrarix.dtExportLogDateSummaryClient)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Me._cm.Parameters.Clear()
            If Me._cm.Connection IsNot Nothing Then Me._cm.Connection.Close()
            Me._cm.Dispose()
        End Try
    End Sub


#End Region

    ''' <summary>
    ''' Handles both SelectionChangeCommitted and SelectedIndexChanged. Each preset sets the two
    ''' pickers and then clicks btnRefresh, which resets clientID to 0 and reloads every report.
    ''' Text that matches no preset changes nothing, and any error is swallowed.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted, cboDate.SelectedIndexChanged
        Try
            Dim month As Integer
            Dim days As Integer
            If cboDate.Text = "Today" Then
                Me.dtpfrom.Value = Now.Date
                Me.dtpto.Value = Now.Date
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim day As Integer = 1
                days = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim start As New DateTime(Now.Year, Now.Month, 1)
                Dim [end] As New DateTime(Now.Year, Now.Month, days)
                Me.dtpfrom.Value = start
                Me.dtpto.Value = [end]
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This Week" Then
                ' DayOfWeek counts from Sunday as 0, so on a Wednesday (3) start goes back three
                ' days to Sunday and end is the Saturday six days later.
                Dim start As DateTime = DateTime.Today.AddDays(-DateTime.Today.DayOfWeek)
                Dim [end] As DateTime = start.AddDays(6)
                Me.dtpfrom.Value = start
                Me.dtpto.Value = [end]
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim day As Integer = 1
                Dim days1 As Integer
                Dim month1 As Integer
                Dim year1 As Integer
                Dim start1 As Date
                Dim end1 As Date
                ' The day count computed here is not used; the range runs from the first of the
                ' month to today.
                days = DateTime.DaysInMonth(Now.Year, Now.Month)
                start1 = New DateTime(Now.Year, Now.Month, 1)
                end1 = DateTime.Today
                Me.dtpfrom.Value = start1
                Me.dtpto.Value = end1
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so aDay is the last tick of the previous day. That
                ' still falls on yesterday's date, and the fills only use .Date.
                Dim oneday As New TimeSpan(1)
                Dim aDay As Date = Now.Date.Subtract(oneday)
                Me.dtpfrom.Value = aDay
                Me.dtpto.Value = aDay
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim day As Integer = 1

                ' In January, month becomes 0 and wraps to 12 of the previous year. For example, 0
                ' becomes 12 with the year minus 1, and the range then runs from the 1st to
                ' DaysInMonth, which is 31.
                month = Now.Month - 1
                Dim year As Integer
                Dim start As DateTime
                Dim [end] As DateTime
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If


                start = New DateTime(year, month, day)

                days = DateTime.DaysInMonth(year, month)
                [end] = New DateTime(year, month, days)


                Me.dtpfrom.Value = start
                Me.dtpto.Value = [end]
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then

                Dim start As New DateTime(Now.Year, 1, 1)
                Dim [end] As New DateTime(Now.Year, 12, 31)
                Me.dtpfrom.Value = start
                Me.dtpto.Value = [end]
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then

                Dim start As New DateTime(Now.Year - 1, 1, 1)
                Dim [end] As New DateTime(Now.Year - 1, 12, 31)
                Me.dtpfrom.Value = start
                Me.dtpto.Value = [end]
                Me.btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then

                Dim start As New DateTime(Now.Year, 1, 1)
                Dim [end] As DateTime = DateTime.Today
                Me.dtpfrom.Value = start
                Me.dtpto.Value = [end]
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then

                Dim start As New DateTime(Now.Year - 1, 1, 1)
                ' Today minus one year closes the range. On 29 February, AddYears(-1) gives 28
                ' February, because last year has no 29th.
                Dim [end] As DateTime = DateTime.Today.AddYears(-1)
                Me.dtpfrom.Value = start
                Me.dtpto.Value = [end]
                Me.btnRefresh.PerformClick()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the range ordered: if the new start is after the end, the end moves up to match it.
    ''' The report is not reloaded here; btnRefresh or a client pick does that.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try


            If Me.dtpto.Value < Me.dtpfrom.Value Then
                Me.dtpto.Value = Me.dtpfrom.Value
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of dtpFrom_CloseUp: an end before the start pulls the start back to the same date.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try

            If Me.dtpto.Value < Me.dtpfrom.Value Then

                Me.dtpfrom.Value = Me.dtpto.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Drops any client filter, so the reload covers clientID 0 rather than the client still shown
    ''' in cboClients.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        clientID = 0
        ShppedLogReport()
    End Sub
    ''' <summary>
    ''' Dates() runs first so the range row matches the pickers used by the fills. The title is set
    ''' to the shipped heading before the fills, and every viewer refreshes only after all nine
    ''' steps, so each one renders the tables as this pass left them.
    ''' </summary>
    Private Sub ShppedLogReport()
        Dates()
        ExpectedTitleShipped()
        fillShipped()
        fillShippedSummary()
        fillExportByLogDate()
        fillExportByLogDateShipped()
        fillExportSummaryNotShipped()
        SelectExportByLogDateSummary()
        SelectExportByLogDateSummaryClient()
        Me.ReportViewer2.RefreshReport()
        Me.ReportViewer3.RefreshReport()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Empty; cboDate_SelectionChangeCommitted also handles this event and does the work.
    ''' </summary>
    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Rebuilds the pending report from the procedures that take no parameters, replacing the
    ''' tables the date-bound path filled. Any exception is swallowed.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh
        Try
            Dates()
            ExpectedTitle()
            fillDT()
            fillDTSummary()
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Refreshes only the shipped data and its summary. The other tables keep their last contents,
    ''' and errors are not caught here, although each fill shows its own message.
    ''' </summary>
    Private Sub ReportViewer2_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer2.ReportRefresh
        Dates()
        ExpectedTitleShipped()
        fillShippedSummary()
        fillShipped()
        Me.ReportViewer2.RefreshReport()
    End Sub

    ''' <summary>
    ''' The selected item must be a client, or DirectCast throws. Unlike btnRefresh, this keeps the
    ''' chosen clientID for the reload.
    ''' </summary>
    Private Sub cboClients_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClients.SelectionChangeCommitted
        clientID = DirectCast(cboClients.SelectedItem, client).clientid
        ShppedLogReport()
    End Sub

    ''' <summary>
    ''' Reloads the pending report without calling Dates(), replacing the date-bound rows that
    ''' ShppedLogReport put in dtPendingExport and its summary.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Report()
    End Sub

    Private Sub cboClients_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClients.SelectedIndexChanged

    End Sub
End Class
