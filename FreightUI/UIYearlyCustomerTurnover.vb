' A form that shows two date-bounded turnover reports: a per-client yearly turnover report in
' ReportViewer1, driven by dtpfrom and dtpto, and a by-currency client turnover report in
' ReportViewer2, driven by the turnover date pickers. Each report path first writes one period row
' into dtAccountingPeriod, then reloads company details, then fills a table from a stored
' procedure through the shared data adapter, and finally refreshes the viewer. CloseUp handlers
' keep each picker pair ordered. The turnover combo sets preset ranges and then triggers the
' turnover refresh.
Imports MySql.Data.MySqlClient
Public Class UIYearlyCustomerTurnover

    ''' <summary>
    ''' Connection helper shared by every query method; each method checks connect before using _cn
    ''' and closes that connection in its Finally block once it has been assigned.
    ''' </summary>
    Dim mycon As New LansaVex.conn

    Private pStatus As String = "All"
    Private clientid As Integer = 0
    Private norrarixID As Integer = 0
    Private bol As String = ""

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Only the yearly report is loaded on startup, using the pickers' initial values; the turnover
    ''' report waits for its refresh button or the combo.
    ''' </summary>
    Private Sub UIIDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        report()

    End Sub


    ''' <summary>
    ''' Replaces dtCompanyDetails with every row of companydetails. The Clear is inside the connect
    ''' check, so a failed connect leaves the previous rows in place. Errors are shown and
    ''' swallowed, so the calling report still refreshes.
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
                ' The adapter is shared by all fill methods and its SelectCommand is reassigned on
                ' each call, so fills must run one after another.
                MySqlDataAdapter1.SelectCommand = cmd

                DsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try


    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs)
        report()


    End Sub
    ''' <summary>
    ''' Steps run in this order so the period row, company details and data table are all filled
    ''' before the viewer reads them; each step catches its own errors, so the refresh always runs.
    ''' </summary>
    Private Sub report()
        Cursor.Current = Cursors.WaitCursor

        Dates()
        companydetails()
        fillDT()
        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Both viewers are refreshed because the yearly data is refilled too. DatesTurnover has
    ''' replaced the single dtAccountingPeriod row, so any viewer reading that table now sees the
    ''' turnover label and dates.
    ''' </summary>
    Private Sub reportTurnover()
        Cursor.Current = Cursors.WaitCursor

        DatesTurnover()
        companydetails()
        Me.fillDTTurnover()
        Me.fillDT()

        ReportViewer2.RefreshReport()
        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default

    End Sub

    Public Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            ' The table is cleared first so a refresh replaces rows instead of appending them. If
            ' the query fails, the error is shown and the report shows no rows.
            DsSolutionReport.dtClientYearlyTurnover.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "GetYearlyTurnoverByClient"
                    .CommandType = CommandType.StoredProcedure
                    ' Passing .Date strips the time of day, so both bounds reach the procedure as
                    ' midnight values; the parameter names must match the procedure's own.
                    .Parameters.AddWithValue("pDateFrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", Me.dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd

                MySqlDataAdapter1.Fill(DsSolutionReport.dtClientYearlyTurnover)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try


    End Sub


    ''' <summary>
    ''' Same pattern as fillDT, but it calls a different procedure, fills dtClientTurnover and reads
    ''' the turnover pickers. Clearing before the connect check means a failed connect leaves the
    ''' report empty.
    ''' </summary>
    Public Sub fillDTTurnover()

        Dim cmd As New MySqlCommand
        Try
            ' Cleared first so a refresh replaces rows rather than appending to them.
            DsSolutionReport.dtClientTurnover.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "GetClientTurnoverByCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", Me.dtpDateFromTurnover.Value.Date)
                    .Parameters.AddWithValue("pDateTo", Me.dtpDateToTurnover.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd

                MySqlDataAdapter1.Fill(DsSolutionReport.dtClientTurnover)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Leaves exactly one row in dtAccountingPeriod describing the yearly report's period. Dates
    ''' are stored through ToString, so their text follows the current culture. Any error is
    ''' swallowed, which can leave the table empty.
    ''' </summary>
    Public Sub Dates()

        Try
            DsReports.dtAccountingPeriod.Clear()
            Dim column As DataColumn
            column = DsReports.Tables("dtAccountingPeriod").Columns(0)
            Dim rRow As DataRow
            rRow = DsReports.Tables("dtAccountingPeriod").NewRow
            rRow.Item("APDescription") = "Income Statement"
            rRow.Item("accountStartDate") = Me.dtpfrom.Value.Date.ToString
            rRow.Item("accountEndDate") = Me.dtpto.Value.Date.ToString
            DsReports.dtAccountingPeriod.Rows.Add(rRow)
        Catch ex As Exception

        Finally

        End Try


    End Sub

    ''' <summary>
    ''' Counterpart of Dates for the turnover report; it overwrites the same single row with the
    ''' turnover label and the turnover pickers' dates.
    ''' </summary>
    Public Sub DatesTurnover()

        Try
            DsReports.dtAccountingPeriod.Clear()
            Dim column As DataColumn
            column = DsReports.Tables("dtAccountingPeriod").Columns(0)
            Dim rRow As DataRow
            rRow = DsReports.Tables("dtAccountingPeriod").NewRow
            rRow.Item("APDescription") = "Customer Turnover"
            rRow.Item("accountStartDate") = Me.dtpDateFromTurnover.Value.Date.ToString
            rRow.Item("accountEndDate") = Me.dtpDateToTurnover.Value.Date.ToString
            DsReports.dtAccountingPeriod.Rows.Add(rRow)
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Refreshing from the viewer reruns the whole report, so the data is queried again with the
    ''' current picker values.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub


    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click

        report()
    End Sub

    ''' <summary>
    ''' Handles both events, so it also runs when the index is changed from code. Each recognised
    ''' preset sets both pickers and then clicks the refresh button; any other text changes nothing.
    ''' </summary>
    Private Sub cboDateTurnover_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDateTurnover.SelectionChangeCommitted, cboDateTurnover.SelectedIndexChanged
        If cboDateTurnover.Text = "Today" Then
            Me.dtpDateFromTurnover.Value = Now.Date
            Me.dtpDateToTurnover.Value = Now.Date
            btnRefreshTurnover.PerformClick()
        ElseIf cboDateTurnover.Text = "This month" Then
            Dim days As Integer = 1
            ' Gives the last day of the current month, for example 29 in February 2024, so EndDate
            ' becomes 29 February 2024.
            Dim TotalDays As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim StartDate As New DateTime(Now.Year, Now.Month, 1)
            Dim EndDate As New DateTime(Now.Year, Now.Month, TotalDays)
            Me.dtpDateFromTurnover.Value = StartDate
            Me.dtpDateToTurnover.Value = EndDate
            btnRefreshTurnover.PerformClick()
        ElseIf cboDateTurnover.Text = "This month to date" Then
            Dim days As Integer = 1
            Dim TotalDays As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim StartDate As New DateTime(Now.Year, Now.Month, 1)
            Dim EndDate As Date = Date.Today
            Me.dtpDateFromTurnover.Value = StartDate
            Me.dtpDateToTurnover.Value = EndDate
            btnRefreshTurnover.PerformClick()
        ElseIf cboDateTurnover.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick, so the result is the last instant of the previous day; the
            ' fill methods take .Date of the picker, which yields yesterday's date.
            Dim oneDay As TimeSpan = New TimeSpan(1)
            Dim dateOfYesterday As Date = Now.Date.Subtract(oneDay)
            Me.dtpDateFromTurnover.Value = dateOfYesterday
            Me.dtpDateToTurnover.Value = dateOfYesterday
            btnRefreshTurnover.PerformClick()
        ElseIf cboDateTurnover.Text = "Last month" Then
            Dim days As Integer = 1
            ' In January this gives 0, which wraps to December of the previous year; January 2024
            ' becomes 1 to 31 December 2023.
            Dim month As Integer = Now.Month - 1
            Dim year As Integer
            If month = 0 Then
                month = 12
                year = Now.Year - 1
            Else
                year = Now.Year
            End If
            Dim StartDate As New DateTime(year, month, 1)
            Dim TotalDays As Integer = DateTime.DaysInMonth(year, month)
            Dim EndDate As New DateTime(year, month, TotalDays)
            Me.dtpDateFromTurnover.Value = StartDate
            Me.dtpDateToTurnover.Value = EndDate
            btnRefreshTurnover.PerformClick()
        ElseIf cboDateTurnover.Text = "This year" Then
            Dim StartDate As New DateTime(Now.Year, 1, 1)
            Dim EndDate As New DateTime(Now.Year, 12, 31)
            Me.dtpDateFromTurnover.Value = StartDate
            Me.dtpDateToTurnover.Value = EndDate
            btnRefreshTurnover.PerformClick()
        ElseIf cboDateTurnover.Text = "Last year" Then
            Dim StartDate As New DateTime(Now.Year - 1, 1, 1)
            Dim EndDate As New DateTime(Now.Year - 1, 12, 31)
            Me.dtpDateFromTurnover.Value = StartDate
            Me.dtpDateToTurnover.Value = EndDate
            btnRefreshTurnover.PerformClick()
        ElseIf cboDateTurnover.Text = "This year to date" Then
            Dim StartDate As New DateTime(Now.Year, 1, 1)
            Dim EndDate As Date = Date.Today
            Me.dtpDateFromTurnover.Value = StartDate
            Me.dtpDateToTurnover.Value = EndDate
            btnRefreshTurnover.PerformClick()
        ElseIf cboDateTurnover.Text = "Last year to date" Then
            Dim StartDate As New DateTime(Now.Year - 1, 1, 1)
            ' Same calendar day one year back; on 29 February 2024 this gives 28 February 2023.
            Dim EndDate As Date = Date.Today.AddYears(-1)
            Me.dtpDateFromTurnover.Value = StartDate
            Me.dtpDateToTurnover.Value = EndDate
            btnRefreshTurnover.PerformClick()


        End If
    End Sub

    ''' <summary>
    ''' Runs only when the calendar drop-down closes. A from date later than the to date pushes the
    ''' to date forward to match, so the range is never inverted.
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
    ''' Same ordering rule for the turnover pickers: moving the start past the end drags the end
    ''' along.
    ''' </summary>
    Private Sub dtpDateFromTurnover_CloseUp(sender As Object, e As EventArgs) Handles dtpDateFromTurnover.CloseUp
        Try
            If dtpDateToTurnover.Value < dtpDateFromTurnover.Value Then
                dtpDateToTurnover.Value = dtpDateFromTurnover.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Mirror of the from-picker rule: a to date earlier than the from date pulls the from date
    ''' back to match.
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
    ''' Mirror rule for the turnover pair, pulling the turnover start date back to the new end date.
    ''' </summary>
    Private Sub dtpToTurnover_CloseUp(sender As Object, e As EventArgs) Handles dtpDateToTurnover.CloseUp
        Try
            If dtpDateToTurnover.Value < dtpDateFromTurnover.Value Then
                dtpDateFromTurnover.Value = dtpDateToTurnover.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Also reached through PerformClick from the date combo after it sets a preset range.
    ''' </summary>
    Private Sub btnRefreshTurnover_Click(sender As Object, e As EventArgs) Handles btnRefreshTurnover.Click
        reportTurnover()
    End Sub
End Class
