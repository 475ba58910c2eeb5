' Builds a profit and loss report for a date range held in the two date pickers. A preset picked
' in cboDate fills both pickers and clicks btnReport, and the button runs report(). report()
' writes the period row, reloads company details, then fills four tables from stored procedures
' using the pickers' dates, and finally refreshes four report viewers. All loaders share mycon and
' MySqlDataAdapter1 and run one after another, each opening and closing its own connection.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIProfitAndLossByPeriod
    ''' <summary>
    ''' Shared connection helper. Each loader calls connect, then closes _cn through its command in
    ''' Finally, so the next loader has to connect again.
    ''' </summary>
    Dim mycon As New conn

    Private Sub UITrialBalance_Load(sender As Object, e As EventArgs) Handles Me.Load
        cboDate.Text = "This year"

    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Keeps From no later than To by moving the other picker: setting From past To drags
            ' To forward to match. Any error is ignored.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' Mirror of the From rule: setting To before From pulls From back to the same date.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds dtAccountingPeriod as a single row holding both picker dates with the time removed.
    ''' If an error occurs, the table is left cleared or unchanged, and nothing is reported.
    ''' </summary>
    Sub AccountingPeriod()
        Try
            DsReports.dtAccountingPeriod.Clear()
            Dim period As DataColumn
            period = DsReports.Tables("dtAccountingPeriod").Columns(0)


            Dim a As DataRow = DsReports.Tables("dtAccountingPeriod").NewRow

            a.Item("APDescription") = "TRIAL BALANCE: "
            a.Item("accountStartDate") = dtpfrom.Value.Date
            a.Item("accountEndDate") = dtpto.Value.Date

            DsReports.dtAccountingPeriod.Rows.Add(a)


        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Chooses the preset by comparing the combo text exactly. Text that matches no branch leaves
    ''' the pickers alone and runs no report. Each branch sets From before To and then clicks
    ''' btnReport, so report() runs with the new range.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted, cboDate.SelectedIndexChanged
        Dim x, y, numberOfDays As Integer
        Dim dateFrom, dateTo As Date

        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            y = 1
            numberOfDays = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            dateFrom = New Date(Now.Year, Now.Month, y)
            ' The last day comes from DaysInMonth. For example, for February in a leap year it
            ' returns 29, so the range ends on the 29th.
            dateTo = New Date(Now.Year, Now.Month, numberOfDays)
            dtpfrom.Value = dateFrom
            dtpto.Value = dateTo
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            y = 1
            numberOfDays = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            dateFrom = New Date(Now.Year, Now.Month, y)
            dateTo = Date.Today()
            dtpfrom.Value = dateFrom
            dtpto.Value = dateTo
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick. Subtracting it from today's midnight gives the last instant
            ' of yesterday. The loaders use .Date, so the queries still get yesterday's date.
            Dim d As New TimeSpan(1)

            dateFrom = Now.Date.Subtract(d)
            dtpfrom.Value = dateFrom
            dtpto.Value = dateFrom
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            y = 1

            ' January gives month 0. That wraps to December of the previous year, so running in
            ' January selects the 1st to the 31st of last December.
            x = Now.Month - 1
            If x = 0 Then
                x = 12
                numberOfDays = System.DateTime.DaysInMonth(Now.Year - 1, x)
                dateFrom = New Date(Now.Year - 1, x, y)
                dateTo = New Date(Now.Year - 1, x, numberOfDays)
            Else
                numberOfDays = System.DateTime.DaysInMonth(Now.Year, x)
                dateFrom = New Date(Now.Year, x, y)
                dateTo = New Date(Now.Year, x, numberOfDays)
            End If
            dtpfrom.Value = dateFrom
            dtpto.Value = dateTo
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            dateFrom = New Date(Now.Year, 1, 1)
            dateTo = New Date(Now.Year, 12, 31)

            dtpfrom.Value = dateFrom
            dtpto.Value = dateTo
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            dateFrom = New Date(Now.Year - 1, 1, 1)
            dateTo = New Date(Now.Year - 1, 12, 31)

            dtpfrom.Value = dateFrom
            dtpto.Value = dateTo
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            dateFrom = New Date(Now.Year, 1, 1)
            dateTo = Date.Today()

            dtpfrom.Value = dateFrom
            dtpto.Value = dateTo
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            dateFrom = New Date(Now.Year - 1, 1, 1)
            ' Runs from 1 January of last year to today's day and month one year back. On 29
            ' February, AddYears gives 28 February.
            dateTo = Date.Today.AddYears(-1)

            dtpfrom.Value = dateFrom
            dtpto.Value = dateTo
            btnReport.PerformClick()

        End If

    End Sub
    ''' <summary>
    ''' Clears dtCompanyDetails and refills it from every row of the companydetails table. Any error
    ''' is ignored, which leaves the table empty.
    ''' </summary>
    Private Sub companydetails()
        Dim command As New MySqlCommand
        DsFreight.dtCompanyDetails.Clear()
        Try
            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = command
            End If
            MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            ' Connection is only set after connect succeeds, so the close is guarded. The command
            ' is disposed either way.
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Clears dtProfitAndLossByMonthAccrual and refills it from SelectProfitAndLossByMonthAccrual
    ''' for the picker range. On any error the table stays cleared.
    ''' </summary>
    Public Sub loadTransAccrualCharges()
        Dim command As New MySqlCommand
        Try
            DsReports.dtProfitAndLossByMonthAccrual.Clear()
            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "SelectProfitAndLossByMonthAccrual"
                    ' The parameter names must match the procedure's parameters. Both values are
                    ' dates without the time, so the query sees whole days.
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)

                    .CommandType = CommandType.StoredProcedure
                End With

                MySqlDataAdapter1.SelectCommand = command
            End If
            MySqlDataAdapter1.Fill(DsReports.dtProfitAndLossByMonthAccrual)
        Catch ex As Exception
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as loadTransAccrualCharges. It fills dtProfitAndLossByMonthAccountsAccrual from
    ''' SelectProfitAndLossByMonthAccrualAccounts.
    ''' </summary>
    Public Sub loadTransAccrualAccounts()
        Dim command As New MySqlCommand
        Try

            DsReports.dtProfitAndLossByMonthAccountsAccrual.Clear()
            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "SelectProfitAndLossByMonthAccrualAccounts"
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)

                    .CommandType = CommandType.StoredProcedure
                End With

                MySqlDataAdapter1.SelectCommand = command
            End If
            MySqlDataAdapter1.Fill(DsReports.dtProfitAndLossByMonthAccountsAccrual)
        Catch ex As Exception
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern. It fills dtDetailedTransactionsMonthly from SelectProfitAndLossByClientMonth
    ''' with the picker range.
    ''' </summary>
    Public Sub loadClientTransAccounts()
        Dim command As New MySqlCommand
        Try
            DsReports.dtDetailedTransactionsMonthly.Clear()
            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "SelectProfitAndLossByClientMonth"
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)

                    .CommandType = CommandType.StoredProcedure
                End With

                MySqlDataAdapter1.SelectCommand = command
            End If
            MySqlDataAdapter1.Fill(DsReports.dtDetailedTransactionsMonthly)
        Catch ex As Exception
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern. It fills dtProfitAndLossByMonthCash from
    ''' SelectProfitAndLossByMonthCashAccounts.
    ''' </summary>
    Public Sub loadCashTrans()
        Dim command As New MySqlCommand
        Try
            DsReports.dtProfitAndLossByMonthCash.Clear()
            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "SelectProfitAndLossByMonthCashAccounts"
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)

                    .CommandType = CommandType.StoredProcedure
                End With

                MySqlDataAdapter1.SelectCommand = command
            End If
            MySqlDataAdapter1.Fill(DsReports.dtProfitAndLossByMonthCash)
        Catch ex As Exception
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads all data before any viewer refreshes, so each viewer sees the new range. The loaders
    ''' run one at a time because they share MySqlDataAdapter1, whose SelectCommand each one
    ''' replaces.
    ''' </summary>
    Private Sub report()
        AccountingPeriod()
        companydetails()
        loadTransAccrualCharges()
        loadTransAccrualAccounts()
        loadCashTrans()
        loadClientTransAccounts()

        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
        ReportViewer3.RefreshReport()
        ReportViewer4.RefreshReport()

    End Sub

    ''' <summary>
    ''' Runs the same full reload as the button.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs)
        report()
    End Sub

    ''' <summary>
    ''' Main entry point. The date presets also reach it through PerformClick.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        report()
    End Sub
End Class
