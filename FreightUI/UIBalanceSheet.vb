' Builds a balance sheet report for the date range held by dtpfrom and dtpto. It fills dsReports
' with company details, one accounting-period header row and four stored-procedure results
' (assets, liability, equity, profit), then refreshes ReportViewer1. The loaders share the mycon
' connection object and MySqlDataAdapter1, and each one re-points the adapter's SelectCommand
' before filling, so they must run one after another, as report() does. The cboDate presets set
' both pickers and then rebuild the report through btnReport. Exceptions in every loader are
' caught and dropped, so a failed load shows up only as an empty or partial table.
Imports MySql.Data.MySqlClient
Imports System.ComponentModel

Public Class UIBalanceSheet
    Dim mycon As New LansaVex.conn

    Private Sub UIBalanceSheet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboDate.Text = "This Year"
        ' Loads the report once, using whatever dates the pickers hold at load time.
        report()
    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Closing the From picker on a date after To drags To forward to match. For example,
            ' From 10 March with To 5 March sets To to 10 March, so the range is never reversed.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            ' This is the mirror of the From handler: a To date earlier than From pulls From back
            ' to it.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadBalanceSheetAssets()
        Dim cmd As New MySqlCommand
        Try
            ' The table is cleared before connecting, so if the load fails the table is left
            ' cleared rather than holding the previous range's rows.
            dsReports.dtBalanceSheetAssets.Clear()
            ' The command is bound to the shared connection and set on the adapter only when
            ' mycon.connect returns True.
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "balanceSheetAssetsDate1"
                    .CommandType = CommandType.StoredProcedure
                    ' .Date drops the time of day, so both bounds reach the procedure as midnight
                    ' values; a picker showing 14:30 on 5 March sends 5 March 00:00.
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Fill writes the procedure's result set into the typed table that the report reads.
            MySqlDataAdapter1.Fill(dsReports.dtBalanceSheetAssets)
        Catch ex As Exception

        Finally
            ' Closing the shared connection here means the next loader's connect call starts from
            ' a closed connection. The command is disposed whether or not the load succeeded.
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Sub

    ''' <summary>
    ''' Supplies the report's heading data from the pickers rather than from the database, so it
    ''' needs no connection.
    ''' </summary>
    Public Sub AccountingPeriod()
        Try
            ' Clearing first keeps exactly one period row in the table after each call.
            dsReports.dtAccountingPeriod.Clear()
            Dim dc As DataColumn = Me.dsReports.Tables("dtAccountingPeriod").Columns(0)
            Dim r As DataRow = Me.dsReports.Tables("dtAccountingPeriod").NewRow
            r("APDescription") = "BALANCE SHEET: "
            ' The start and end dates are stored without time, the same values the loaders pass as
            ' pDateFrom and pDateTo.
            r("accountStartDate") = dtpfrom.Value.Date
            r("accountEndDate") = dtpto.Value.Date

            Me.dsReports.dtAccountingPeriod.Rows.Add(r)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    Public Sub loadBalanceSheetLiability()
        Dim cmd As New MySqlCommand
        Try
            dsReports.dtBalanceSheetLiability.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "BalanceSheetLiabilityDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsReports.dtBalanceSheetLiability)
        Catch ex As Exception

        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Sub
    Public Sub loadBalanceSheetEquity()
        Dim cmd As New MySqlCommand
        Try
            dsReports.dtBalanceSheetEquity.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "BalanceSheetEquityDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsReports.dtBalanceSheetEquity)
        Catch ex As Exception

        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Sub
    Public Sub loadBalanceSheetProfit()
        Dim cmd As New MySqlCommand
        Try
            dsReports.dtBalanceSheetProfit.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "BalanceSheetProfitDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsReports.dtBalanceSheetProfit)
        Catch ex As Exception

        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    ' Reads the whole companydetails table for the report header; it takes no date
                    ' parameters.
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            dsReports.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsReports.dtCompanyDetails)
        Catch ex As Exception

        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Sub
    ''' <summary>
    ''' Company details and the period row are loaded before the four figure tables. RefreshReport
    ''' comes last so the viewer redraws only after every table in dsReports has been refilled.
    ''' </summary>
    Private Sub report()


        companydetails()
        AccountingPeriod()
        loadBalanceSheetAssets()
        loadBalanceSheetLiability()
        loadBalanceSheetEquity()
        loadBalanceSheetProfit()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted, cboDate.SelectedIndexChanged
        ' Each preset is an exact text match; text that matches none of the branches changes
        ' nothing and does not rebuild the report.
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            ' PerformClick runs btnReport_Click, which calls report() with the new range.
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            Dim _StartDay As Integer = 1
            ' DaysInMonth gives the last day of the month, so February 2024 yields 29 and the
            ' range runs from 1 to 29 February.
            Dim NoOfDays As Integer = Date.DaysInMonth(Now.Year, Now.Month)
            Dim _startDate As New DateTime(Now.Year, Now.Month, 1)
            Dim _endtDate As New DateTime(Now.Year, Now.Month, NoOfDays)

            ' Setting Value in code does not raise CloseUp, so the ordering handlers above do not
            ' run here; each preset sets an ordered pair itself.
            dtpfrom.Value = _startDate
            dtpto.Value = _endtDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            Dim _StartDay As Integer = 1
            Dim NoOfDays As Integer = Date.DaysInMonth(Now.Year, Now.Month)
            Dim _startDate As New DateTime(Now.Year, Now.Month, 1)
            Dim _endtDate As New DateTime
            _endtDate = Date.Today
            dtpfrom.Value = _startDate
            dtpto.Value = _endtDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick, so today's midnight minus one tick lands on the previous
            ' day at 23:59:59.9999999. The loaders keep only .Date, which makes the range the
            ' whole of yesterday.
            Dim ts As New TimeSpan(1)
            Dim _startDate As New DateTime
            _startDate = Now.Date.Subtract(ts)
            dtpfrom.Value = _startDate
            dtpto.Value = _startDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            Dim _startMonth As Integer
            Dim _year As Integer
            Dim _startDate As New DateTime
            Dim _endtDate As New DateTime
            Dim _NoOfDays As Integer
            Dim _StartDay As Integer = 1
            ' In January the month becomes 0, so it wraps to December of the previous year.
            ' January 2024 gives 1 to 31 December 2023.
            _startMonth = Now.Month - 1
            If _startMonth = 0 Then
                _startMonth = 12
                _year = Now.Year - 1
            Else
                _year = Now.Year
            End If

            _startDate = New DateTime(_year, _startMonth, 1)
            ' The month length is taken for the wrapped year and month, so leap-year Februaries
            ' end on the 29th.
            _NoOfDays = Date.DaysInMonth(_year, _startMonth)
            _endtDate = New DateTime(_year, _startMonth, _NoOfDays)
            dtpfrom.Value = _startDate
            dtpto.Value = _endtDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            Dim _startDate As New DateTime(Now.Year, 1, 1)
            Dim _endtDate As New DateTime(Now.Year, 12, 31)
            dtpfrom.Value = _startDate
            dtpto.Value = _endtDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            Dim _startDate As New DateTime(Now.Year - 1, 1, 1)
            Dim _endtDate As New DateTime(Now.Year - 1, 12, 31)
            dtpfrom.Value = _startDate
            dtpto.Value = _endtDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            Dim _startDate As New DateTime(Now.Year, 1, 1)
            Dim _endtDate As New DateTime
            _endtDate = Date.Today
            dtpfrom.Value = _startDate
            dtpto.Value = _endtDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            Dim _startDate As New DateTime(Now.Year - 1, 1, 1)
            Dim _endtDate As New DateTime
            ' AddYears(-1) moves today back one year. On 29 February it returns 28 February,
            ' because the previous year has no 29th.
            _endtDate = Date.Today.AddYears(-1)
            dtpfrom.Value = _startDate
            dtpto.Value = _endtDate
            btnReport.PerformClick()
        End If
    End Sub

    Private Sub ReportViewer1_ReportRefresh(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' Refreshing from the viewer's own toolbar reloads every table before the redraw, instead
        ' of redrawing stale data.
        report()
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        report()
    End Sub
End Class
