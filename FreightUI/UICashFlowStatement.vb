' Loads the data for a cash flow report from MySQL stored procedures into the typed dataset
' DsReports and redraws two report viewers. The range comes from the dtpfrom and dtpto pickers,
' which the user sets directly or through a preset in cboDate. Each preset writes both pickers and
' clicks btnReport, whose handler runs ReportDate. Every loader follows the same cycle on shared
' state: clear its table, check mycon.connect, point the single MySqlDataAdapter1 at a new
' command, fill, then close the connection. The pickers are read at fill time, so they must hold
' the wanted range before ReportDate starts.
Imports MySql.Data.MySqlClient
Public Class UICashFlowStatement

    ''' <summary>
    ''' Connection wrapper shared by all loaders. Each loader uses _cn only after connect returns
    ''' True and closes it in Finally, so no loader leaves it open for the next.
    ''' </summary>
    Dim mycon As New LansaVex.conn

    ''' <summary>
    ''' The first load reads whatever range the pickers hold once the combo text has been set, and
    ''' then fills every report table.
    ''' </summary>
    Private Sub UITotalIncomeStatement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.cboDate.Text = "This Year"
        ReportDate()
    End Sub
    ''' <summary>
    ''' Reads every row of Companydetails with no date filter, so the header data is the same for
    ''' any range.
    ''' </summary>
    Sub company()
        Dim cmd As New MySqlCommand
        ' The table is cleared outside the Try, so a failed connect or query leaves it empty
        ' rather than holding the previous rows.
        Me.DsReports.dtCompanyDetails.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "Select * from Companydetails"
                    .CommandType = CommandType.Text
                End With
                ' The form's single adapter is shared by every loader. Its SelectCommand is
                ' replaced before each Fill, and Fill runs only after connect succeeds.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is set only after connect succeeds. When connect returns False it is
            ' still Nothing, and no Close is attempted.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Fills dtBalanceSheetAssets over all dates. fillRevenueStatementByDate fills the same table
    ''' for the picker range, so whichever runs last decides its rows.
    ''' </summary>
    Sub fillRevenueStatement()

        Dim cmd As New MySqlCommand
        ' The Catch below is empty, so a failure here shows no message and appears only as an
        ' empty table.
        Me.DsReports.dtBalanceSheetAssets.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "IncomeStatementRevenue"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtBalanceSheetAssets)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Sub fillRevenueStatementByDate()

        Dim cmd As New MySqlCommand
        Me.DsReports.dtBalanceSheetAssets.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "CashFlowStatementIncomeByDate"
                    .CommandType = CommandType.StoredProcedure
                    ' Value.Date drops the time of day, so each bound reaches the procedure as
                    ' midnight of the picked day. The names pdate1 and pdate2 must match the
                    ' procedure's own parameter names.
                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtBalanceSheetAssets)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Expense counterpart of fillRevenueStatement: an undated load into dtBalanceSheetLiability
    ''' that shares that table with fillExpensesStatementByDate.
    ''' </summary>
    Sub fillExpensesStatement()

        Dim cmd As New MySqlCommand
        Me.DsReports.dtBalanceSheetLiability.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "IncomeStatementExpenses"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtBalanceSheetLiability)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Range-bound expenses. Its Catch is also empty, so errors leave dtBalanceSheetLiability empty
    ''' and silent.
    ''' </summary>
    Sub fillExpensesStatementByDate()

        Dim cmd As New MySqlCommand
        Me.DsReports.dtBalanceSheetLiability.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "CashStatementExpensesByDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtBalanceSheetLiability)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Builds the header row from the pickers instead of the database. Any exception, such as a
    ''' missing column name, is swallowed and leaves the table empty.
    ''' </summary>
    Sub Dates()
        Try
            ' Clearing first keeps exactly one row. AccountingPeriod also clears and fills this
            ' table, so whichever of the two runs later supplies the header.
            Me.DsReports.dtAccountingPeriod.Clear()
            Dim sid As DataColumn = Me.DsReports.Tables("dtAccountingPeriod").Columns(0)
            Dim DataRow As DataRow = Me.DsReports.Tables("dtAccountingPeriod").NewRow

            DataRow("APDescription") = "Income Statement"
            ' ToString with no format uses the current culture's general pattern, so the stored
            ' text is the date followed by a midnight time in that culture's layout.
            DataRow("accountStartDate") = dtpfrom.Value.Date.ToString
            DataRow("accountEndDate") = dtpto.Value.Date.ToString

            Me.DsReports.dtAccountingPeriod.Rows.Add(DataRow)

        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Loads stored periods from SelectAccountPeriod with no parameters into dtAccountingPeriod,
    ''' replacing any row that Dates built.
    ''' </summary>
    Sub AccountingPeriod()

        Dim cmd As New MySqlCommand
        Try
            Me.DsReports.dtAccountingPeriod.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectAccountPeriod"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtAccountingPeriod)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' company and Dates run first so the report headers have their tables, and the viewers refresh
    ''' only after every table is filled. Each loader shows its own error, and the steps after it
    ''' still run.
    ''' </summary>
    Private Sub ReportDate()
        ' Every loader catches its own exceptions, so this outer Catch mainly receives failures
        ' from the two RefreshReport calls, and it discards them.
        Try
            company()
            Dates()
            CasFlowNetIncome()
            CasFlowReceivables()
            CasFlowPayables()
            CasFlowNonCash()
            ' The bank transaction load is the last data step, and both viewers are redrawn only
            ' after it.
            loadCashOnlystatement()
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer2.RefreshReport()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Net income for the picker range goes into dtBalanceSheetProfit. These procedures take
    ''' pDateFrom and pDateTo, unlike the pdate1 and pdate2 names used by the by-date revenue and
    ''' expense loaders.
    ''' </summary>
    Sub CasFlowNetIncome()

        Dim cmd As New MySqlCommand
        Try
            Me.DsReports.dtBalanceSheetProfit.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "CashFlowNetIncomeDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtBalanceSheetProfit)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' Receivables for the range go into dtCashFlowReceivables. On error it shows a message, and
    ''' the table stays empty because it was cleared first.
    ''' </summary>
    Sub CasFlowReceivables()

        Dim cmd As New MySqlCommand
        Try
            Me.DsReports.dtCashFlowReceivables.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "CashFlowReceivablesDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtCashFlowReceivables)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' Same pattern for dtCashFlowInventory, with a silent Catch. ReportDate does not call it, so
    ''' changing the range does not reload this table.
    ''' </summary>
    Sub CasFlowInventory()

        Dim cmd As New MySqlCommand
        Try
            Me.DsReports.dtCashFlowInventory.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "CashFlowInventoryDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtCashFlowInventory)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' Non-cash items for the range go into dtCashFlowNonCash. ReportDate runs it after payables.
    ''' </summary>
    Sub CasFlowNonCash()

        Dim cmd As New MySqlCommand
        Try
            Me.DsReports.dtCashFlowNonCash.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "CashFlowNonCashDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtCashFlowNonCash)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' Payables for the range go into dtCashFlowPayables, with the same clear, connect, fill and
    ''' close cycle as receivables.
    ''' </summary>
    Sub CasFlowPayables()

        Dim cmd As New MySqlCommand
        Try
            Me.DsReports.dtCashFlowPayables.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "CashFlowPayablesDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtCashFlowPayables)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' A refresh from the viewer reruns the whole load with the current picker range, and that load
    ''' calls RefreshReport on both viewers itself.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh

        ReportDate()

    End Sub

    ''' <summary>
    ''' The handler is wired to both SelectionChangeCommitted and SelectedIndexChanged, so it also
    ''' runs when the index changes from code, not only on a user pick.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted, cboDate.SelectedIndexChanged
        ' Each branch is an exact text comparison. Text that matches no branch leaves the pickers
        ' unchanged and triggers no reload.
        If Me.cboDate.Text = "Today" Then
            Me.dtpfrom.Value = Now.Date
            Me.dtpto.Value = Now.Date
            ' PerformClick sends every preset through btnReport_Click, so the reload logic lives
            ' only in ReportDate.
            Me.btnReport.PerformClick()

        ElseIf Me.cboDate.Text = "This month" Then
            Dim day As Integer = 1

            ' DaysInMonth gives the month's last day, for example 30 for April or 29 for February
            ' in a leap year.
            Dim numberOfDays = Date.DaysInMonth(Now.Year, Now.Month)

            Dim firstDay As New Date(Now.Year, Now.Month, 1)
            Dim lastDay As New Date(Now.Year, Now.Month, numberOfDays)

            Me.dtpfrom.Value = firstDay
            Me.dtpto.Value = lastDay
            Me.btnReport.PerformClick()

        ElseIf Me.cboDate.Text = "This month to date" Then
            Dim day As Integer = 1

            Dim numberOfDays = Date.DaysInMonth(Now.Year, Now.Month)

            Dim firstDay As New Date(Now.Year, Now.Month, 1)
            ' The range ends today rather than at the month's end.
            Dim lastDay As Date = Date.Today

            Me.dtpfrom.Value = firstDay
            Me.dtpto.Value = lastDay
            Me.btnReport.PerformClick()

        ElseIf Me.cboDate.Text = "Yesterday" Then
            ' A TimeSpan of 1 is a single tick, so subtracting it from midnight today gives the
            ' last instant of the previous day. The loaders take Value.Date, so both bounds become
            ' yesterday's date.
            Dim span As New TimeSpan(1)
            Dim yesterday As Date = Now.Date.Subtract(span)
            Me.dtpfrom.Value = yesterday
            Me.dtpto.Value = yesterday
            Me.btnReport.PerformClick()

        ElseIf Me.cboDate.Text = "Last month" Then
            Dim day As Integer = 1
            ' Take previous month
            Dim previtem As Integer = Now.Month - 1
            Dim previousMonthYear As Integer
            ' Check if previous month was december then get previous year and change previous month to 12
            If previtem = 0 Then
                previtem = 12
                previousMonthYear = Now.Year - 1
            Else
                previousMonthYear = Now.Year
            End If
            ' Create first day of previous month
            Dim firstDay As New Date(previousMonthYear, previtem, 1)
            ' Create last day of previous month
            Dim totaldaysinpreviousmonth As Integer = Date.DaysInMonth(previousMonthYear, previtem)
            ' Example: run in March, previtem is 2 and DaysInMonth returns 28 or 29, so the range
            ' covers the whole of February. Run in January, the branch above turns it into
            ' December of the previous year.
            Dim lastDay As New Date(previousMonthYear, previtem, totaldaysinpreviousmonth)

            Me.dtpfrom.Value = firstDay
            Me.dtpto.Value = lastDay
            Me.btnReport.PerformClick()

        ElseIf Me.cboDate.Text = "This year" Then

            ' The range covers the full calendar year, including days after today.
            Dim firstDay As New Date(Now.Year, 1, 1)
            Dim lastDay As New Date(Now.Year, 12, 31)

            Me.dtpfrom.Value = firstDay
            Me.dtpto.Value = lastDay
            Me.btnReport.PerformClick()

        ElseIf Me.cboDate.Text = "Last year" Then
            Dim firstDay As New Date(Now.Year - 1, 1, 1)
            Dim lastDay As New Date(Now.Year - 1, 12, 31)

            Me.dtpfrom.Value = firstDay
            Me.dtpto.Value = lastDay
            Me.btnReport.PerformClick()

        ElseIf Me.cboDate.Text = "This year to date" Then

            Dim firstDay As New Date(Now.Year, 1, 1)
            Dim lastDay As Date = Date.Today

            Me.dtpfrom.Value = firstDay
            Me.dtpto.Value = lastDay
            Me.btnReport.PerformClick()

        ElseIf Me.cboDate.Text = "Last year to date" Then

            Dim firstDay As New Date(Now.Year - 1, 1, 1)
            ' AddYears(-1) moves a February 29 to February 28, because the earlier year has no
            ' 29th. The range therefore runs from the start of last year to the same day one year
            ' ago.
            Dim lastDay As Date = Date.Today.AddYears(-1)

            Me.dtpfrom.Value = firstDay
            Me.dtpto.Value = lastDay
            Me.btnReport.PerformClick()

        End If
    End Sub

    ''' <summary>
    ''' Keeps From no later than To by pushing To forward. Example: with To on the 10th, choosing
    ''' the 15th for From moves To to the 15th. It runs only when the calendar drop-down closes and
    ''' does not reload the report.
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
    ''' Mirror rule: a To earlier than From pulls From back to it, so the loaders never receive a
    ''' reversed range from the pickers.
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
    ''' Reached from a user click and from every preset through PerformClick.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        ReportDate()
    End Sub

    ''' <summary>
    ''' Bank transactions for the range go into dtBankTransactions, with the parameter names written
    ''' in lowercase as pdatefrom and pdateto.
    ''' </summary>
    Sub loadCashOnlystatement()
        Dim cmd As New MySqlCommand
        Try
            Me.DsReports.dtBankTransactions.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectCashFlowTransactionsPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtBankTransactions)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

End Class
