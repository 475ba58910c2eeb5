' Builds an income statement report for a date range and shows it in a ReportViewer. Each fill
' method points the shared MySqlDataAdapter1 at a command on mycon's connection and loads one
' table of DsReports, and ReportDate runs them in a fixed order before refreshing the viewer. The
' range comes from the dtpfrom and dtpto pickers, which cboDate presets and the CloseUp handlers
' keep in order. Loading the form, clicking btnReport, or the viewer's own refresh all lead back
' to ReportDate.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Public Class UITotalIncomeStatement
    ''' <summary>
    ''' Every query goes through this object: each method calls connect, uses _cn, and closes that
    ''' connection in its Finally block, so no method leaves it open for the next one.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Private Sub UITotalIncomeStatement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.cboDate.Text = "This Year"
        ReportDate()
    End Sub
    Sub company()
        Dim com As New MySqlCommand
        ' Clearing first means a repeated refresh replaces the company rows rather than adding to
        ' them.
        DsReports.dtCompanyDetails.Clear()

        Try
            If mycon.connect = True Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "Select * from Companydetails"
                    .CommandType = CommandType.Text
                End With
                ' MySqlDataAdapter1 is shared by all fill methods, so its SelectCommand must be
                ' reassigned right before each Fill or it would rerun the previous query.
                MySqlDataAdapter1.SelectCommand = com
                MySqlDataAdapter1.Fill(DsReports.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads revenue rows for all dates into dtBalanceSheetAssets, the table the report uses for
    ''' revenue; ReportDate calls the ByDate version instead.
    ''' </summary>
    Public Sub fillRevenueStatement()
        Dim comm As New MySqlCommand
        DsReports.dtBalanceSheetAssets.Clear()

        Try
            If mycon.connect = True Then
                With comm
                    .Connection = mycon._cn
                    .CommandText = "IncomeStatementRevenue"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = comm
            End If
            MySqlDataAdapter1.Fill(DsReports.dtBalanceSheetAssets)

        Catch ex As Exception

        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Fills dtBalanceSheetAssets with revenue limited to the picker range, replacing earlier rows.
    ''' </summary>
    Public Sub fillRevenueStatementByDate()
        Dim comm As New MySqlCommand
        DsReports.dtBalanceSheetAssets.Clear()

        Try
            If mycon.connect = True Then
                With comm
                    .Connection = mycon._cn
                    .CommandText = "IncomeStatementIncomeByDate"
                    .CommandType = CommandType.StoredProcedure
                    ' Value.Date drops the time of day, so both bounds are sent as whole dates,
                    ' e.g. a picker at 3:45 PM sends that day at midnight.
                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = comm
                MySqlDataAdapter1.Fill(DsReports.dtBalanceSheetAssets)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Loads expense rows for all dates into dtBalanceSheetLiability, the table the report uses for
    ''' expenses.
    ''' </summary>
    Public Sub fillExpensesStatement()
        Dim comm As New MySqlCommand
        DsReports.dtBalanceSheetLiability.Clear()

        Try
            If mycon.connect = True Then
                With comm
                    .Connection = mycon._cn
                    .CommandText = "IncomeStatementExpenses"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = comm
            End If
            MySqlDataAdapter1.Fill(DsReports.dtBalanceSheetLiability)

        Catch ex As Exception

        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as fillRevenueStatementByDate, but runs the expenses procedure and fills
    ''' dtBalanceSheetLiability.
    ''' </summary>
    Public Sub fillExpensesStatementByDate()
        Dim comm As New MySqlCommand
        DsReports.dtBalanceSheetLiability.Clear()

        Try
            If mycon.connect = True Then
                With comm
                    .Connection = mycon._cn
                    .CommandText = "IncomeStatementExpensesByDate"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = comm
                MySqlDataAdapter1.Fill(DsReports.dtBalanceSheetLiability)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Puts one row in dtAccountingPeriod so the report can print a title and the chosen range,
    ''' with no database call.
    ''' </summary>
    Public Sub Dates()

        Try
            Dim col1, col2 As DataColumn : DsReports.dtAccountingPeriod.Clear()
            col1 = DsReports.Tables("dtAccountingPeriod").Columns(0)
            Dim dr As DataRow = DsReports.Tables("dtAccountingPeriod").NewRow
            dr("APDescription") = "Income Statement"
            ' The dates are stored as text from Date.ToString, so their format follows the current
            ' culture.
            dr("accountStartDate") = dtpfrom.Value.Date.ToString
            dr("accountEndDate") = dtpto.Value.Date.ToString
            DsReports.dtAccountingPeriod.Rows.Add(dr)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Fills dtAccountingPeriod from the database, replacing the single row that Dates builds;
    ''' ReportDate does not call it.
    ''' </summary>
    Public Sub AccountingPeriod()
        Dim com As New MySqlCommand

        Try

            DsReports.dtAccountingPeriod.Clear()
            If mycon.connect = True Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "SelectAccountPeriod"
                    .CommandType = CommandType.StoredProcedure

                End With
                MySqlDataAdapter1.SelectCommand = com
            End If
            MySqlDataAdapter1.Fill(DsReports.dtAccountingPeriod)

        Catch ex As Exception

        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Order matters: all four tables are filled before RefreshReport, so the viewer renders from a
    ''' complete dataset.
    ''' </summary>
    Private Sub ReportDate()
        Try
            company()
            Dates()
            fillExpensesStatementByDate()
            fillRevenueStatementByDate()
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ReportDate()
    End Sub
    ''' <summary>
    ''' Each recognised choice sets both pickers and then clicks btnReport, so the report reloads at
    ''' once; text matching no branch leaves the range and report unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted

        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            ' For This month the end is the month's last day from DaysInMonth, e.g. 29 for
            ' February in a leap year.
            Dim currentmonth As Integer = 1
            Dim currentyear As Integer = Now.Year
            Dim howmanydaysinmonth As Integer = DateTime.DaysInMonth(currentyear, Now.Month)
            Dim startdate As New DateTime(Now.Year, Now.Month, 1)
            Dim enddate As New DateTime(Now.Year, Now.Month, howmanydaysinmonth)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            Dim currentmonth As Integer = 1
            Dim currentyear As Integer = Now.Year
            Dim howmanydaysinmonth As Integer = DateTime.DaysInMonth(currentyear, Now.Month)
            Dim startdate As New DateTime(Now.Year, Now.Month, 1)
            Dim enddate As Date = DateTime.Today
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then

            ' A TimeSpan built from 1 is one tick, so subtracting it from today's midnight lands
            ' on the last instant of the previous day, which the pickers show as yesterday.
            Dim previousday As TimeSpan = New TimeSpan(1)
            Dim yesterday As Date = Now.Date.Subtract(previousday)
            dtpfrom.Value = yesterday
            dtpto.Value = yesterday
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            Dim currentmonth As Integer = 1
            ' Despite its name, currentyear holds the previous month number here; in January it
            ' becomes 0, which the next branch turns into month 12 of the prior year.
            Dim currentyear As Integer = Now.Month - 1
            Dim thisyear As Integer
            If currentyear = 0 Then
                currentyear = 12
                thisyear = Now.Year - 1
            Else
                thisyear = Now.Year
            End If
            Dim startdate As New DateTime(thisyear, currentyear, 1)
            ' The month length is taken for the adjusted year and month, so the end date is right
            ' for a 30 or 31 day month and for February.
            Dim howmanydaysinmonth As Integer = DateTime.DaysInMonth(thisyear, currentyear)
            Dim enddate As New DateTime(thisyear, currentyear, howmanydaysinmonth)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            Dim startdate As New DateTime(Now.Year, 1, 1)
            Dim enddate As New DateTime(Now.Year, 12, 31)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            Dim startdate As New DateTime(Now.Year - 1, 1, 1)
            Dim enddate As New DateTime(Now.Year - 1, 12, 31)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            Dim startdate As New DateTime(Now.Year, 1, 1)
            Dim enddate As Date = DateTime.Today
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            Dim startdate As New DateTime(Now.Year - 1, 1, 1)
            ' AddYears(-1) keeps the same day and month a year back; from February 29 it gives
            ' February 28, since the earlier year has no leap day.
            Dim enddate As Date = DateTime.Today.AddYears(-1)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            Me.btnReport.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' When the from date moves past the to date, the to date is pulled forward to match, so the
    ''' range never runs backwards.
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
    ''' The reverse case: a to date set before the from date pulls the from date back to it.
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
    ''' Runs the full reload; cboDate's choices also reach ReportDate through PerformClick on this
    ''' button.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        ReportDate()
    End Sub
End Class
