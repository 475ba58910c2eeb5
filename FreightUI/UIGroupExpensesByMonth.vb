' Builds a report of grouped expenses by month for a date range chosen on the form. The range
' comes from two date pickers, which are kept in order, or from a preset in the combo box; each
' preset fills both pickers and then clicks the report button. The report fills three tables in
' turn (the period heading row, the company details, and the monthly data from a stored procedure)
' and then refreshes the report viewer. The two database loads share one data adapter, setting its
' select command just before each fill.
Imports MySql.Data.MySqlClient
Public Class UIGroupExpensesByMonth
    Dim mycon As New LansaVex.conn

    Private Sub UITrialBalance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Selecting the preset here fills the pickers with the current year when the form opens.
        cboDate.Text = "This year"
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' When the start date is moved past the end date, the end date is pushed forward to
            ' match, so the range never runs backwards.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' When the end date is moved before the start date, the start date is pulled back to
            ' match.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub


    Public Sub AccountingPeriod()

        Try
            ' The table is cleared first so that it holds exactly one period row for the report
            ' heading.
            Me.DsReports.dtAccountingPeriod.Clear()

            Dim NewRow As DataRow

            NewRow = Me.DsReports.Tables("dtAccountingPeriod").NewRow
            NewRow("APDescription") = "TRIAL BALANCE: "
            ' Only the date part is stored, so any time of day left on the pickers does not appear
            ' in the heading.
            NewRow("accountStartDate") = dtpfrom.Value.Date
            NewRow("accountEndDate") = dtpto.Value.Date
            DsReports.dtAccountingPeriod.Rows.Add(NewRow)

        Catch ex As Exception
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Each branch sets both pickers and then runs the report. Text that matches no branch leaves
    ''' the pickers and the report as they were.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted, cboDate.SelectedIndexChanged
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            ' DaysInMonth gives the true last day, for example 28 or 29 in February, so the end
            ' date is always a real date.
            Dim days As Integer = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim Firstday As New DateTime(Now.Year, Now.Month, 1)
            Dim LastDay As New DateTime(Now.Year, Now.Month, days)
            dtpfrom.Value = Firstday
            dtpto.Value = LastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            Dim days As Integer = System.DateTime.DaysInMonth(Now.Year, Now.Month)

            Dim firstDay As DateTime = New DateTime(Now.Year, Now.Month, 1)
            Dim lastDay As DateTime = DateTime.Today
            dtpfrom.Value = firstDay
            dtpto.Value = lastDay
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then

            Dim YesterdayTS = New TimeSpan(1L)
            Dim Yesterday = Now.Date.Subtract(YesterdayTS)
            dtpfrom.Value = Yesterday
            dtpto.Value = Yesterday
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            ' In January this gives month 0, which is turned into December of the year before. For
            ' example, in January the range is 1 December to 31 December of the previous year.
            Dim month As Integer = Now.Month - 1
            Dim year As Integer

            If month = 0 Then
                month = 12
                year = Now.Year - 1

            Else
                year = Now.Year

            End If

            Dim firstDay As New DateTime(year, month, 1)
            Dim days As Integer = System.DateTime.DaysInMonth(year, month)
            Dim lastDay As New DateTime(year, month, days)
            dtpfrom.Value = firstDay
            dtpto.Value = lastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            Dim fDay As Date = New Date(Now.Year, 1, 1)
            Dim lDay As Date = New Date(Now.Year, 12, 31)
            dtpfrom.Value = fDay
            dtpto.Value = lDay
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year" Then
            Dim fDay As Date = New Date(Now.Year - 1, 1, 1)
            Dim lDay As Date = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = fDay
            dtpto.Value = lDay
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year to date" Then
            Dim fDay As Date = New Date(Now.Year, 1, 1)
            Dim lDay As Date = DateTime.Today
            dtpfrom.Value = fDay
            dtpto.Value = lDay
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year to date" Then
            Dim fDay As Date = New Date(Now.Year - 1, 1, 1)
            ' The end is today's day and month one year earlier. For example, on 15 March the
            ' range is 1 January to 15 March of last year. AddYears turns 29 February into 28
            ' February.
            Dim lDay As Date = DateTime.Today.AddYears(-1)
            dtpfrom.Value = fDay
            dtpto.Value = lDay
            btnReport.PerformClick()

        End If
    End Sub

    Private Sub companydetails()
        Dim _command As New MySqlCommand
        DsFreight.dtCompanyDetails.Clear()
        Try
            If mycon.connect() = True Then
                With _command
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                ' The shared adapter is given this command just before the fill. Each load sets
                ' its own select command, so the order of loads does not matter.
                MySqlDataAdapter1.SelectCommand = _command
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If _command.Connection IsNot Nothing Then _command.Connection.Close()
            _command.Dispose()
        End Try
    End Sub
    Public Sub loadTrialBalance()
        Dim _command As New MySqlCommand
        Try
            Me.DsReports.dtProfitAndLossByMonth.Clear()
            If mycon.connect = True Then
                With _command
                    .Connection = mycon._cn
                    .CommandText = "SelectGroupYearExpensesByMonth"
                    ' The time part is stripped so the procedure gets whole days for both the
                    ' start and the end.
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)

                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = _command
                MySqlDataAdapter1.Fill(DsReports.dtProfitAndLossByMonth)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

            If _command.Connection IsNot Nothing Then _command.Connection.Close()
            _command.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The three tables are filled before RefreshReport, so the viewer draws the period, company
    ''' and expense data from the same run. A failed load shows its message and leaves its table
    ''' empty.
    ''' </summary>
    Private Sub report()
        AccountingPeriod()
        companydetails()
        loadTrialBalance()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        report()
    End Sub
End Class
