' A Windows form that shows a vendor turnover report for a date range picked with two date pickers
' or a preset in cboDate. Loading the form, pressing btnReport or refreshing the viewer calls
' report(), which writes the period row, reloads company details, and runs the turnover stored
' procedure for the range before redrawing ReportViewer1. Both queries share the form's mycon
' connection and MySqlDataAdapter1, whose SelectCommand is swapped before each Fill. Presets set
' both pickers and then click btnReport, so the report reloads at once.
Imports System.Data
Imports System
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIVendorTurnover
    Dim mycon As New conn
    Dim pStatus As String = "All"
    Dim clientid As Integer = 0
    Dim norrarixID As Integer = 0
    Dim bol As String = ""
    Private Sub UIIDF_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        report()
    End Sub
    ''' <summary>
    ''' Reloads dtCompanyDetails with every row of companydetails. The table is cleared only after
    ''' connect succeeds, so a failed connection leaves the old rows in place. Query errors appear
    ''' in a message box rather than being thrown.
    ''' </summary>
    Private Sub companydetails() ' Populates a Data table
        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                Me.DsFreight.dtCompanyDetails.Clear()
                Me.MySqlDataAdapter1.Fill(Me.DsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The connection is set only when connect returned True, so this guards against
            ' closing a command that never got one.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs)
        report()
    End Sub

    ''' <summary>
    ''' Dates, companydetails and fillDT each catch their own errors, so the cursor is always reset.
    ''' RefreshReport runs last so the viewer reads the tables after they are filled.
    ''' </summary>
    Private Sub report()
        Cursor.Current = Cursors.WaitCursor

        Dates()
        companydetails()
        fillDT()

        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
    End Sub
    Sub fillDT()
        Dim mycmd As New MySqlCommand
        Try
            ' Cleared before connecting, so a failed connect leaves an empty table rather than
            ' rows from the previous range.
            DsReports.dtVendorTurnover.Clear()

            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectVendorTurnover"
                    .CommandType = CommandType.StoredProcedure
                    ' .Date strips the time from both bounds, so each is passed as a midnight
                    ' value, and whether the end day is counted depends on the procedure.
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                Me.MySqlDataAdapter1.Fill(Me.DsReports.dtVendorTurnover)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes one row into dtAccountingPeriod holding the picker dates, for display in the report.
    ''' Any error is silently swallowed.
    ''' </summary>
    Sub Dates()
        Try

            DsReports.dtAccountingPeriod.Clear()
            Dim column As DataColumn = DsReports.Tables("dtAccountingPeriod").Columns(0)


            Dim row As DataRow = DsReports.Tables("dtAccountingPeriod").NewRow
            'Fill in the data on the row. NB Column name must be the same on the dataset
            row("APDescription") = "Income Statement"
            ' The dates are stored as strings in the current culture's format, not as Date values.
            row("accountStartDate") = dtpfrom.Value.Date.ToString
            row("accountEndDate") = dtpto.Value.Date.ToString
            DsReports.dtAccountingPeriod.Rows.Add(row)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub btnReport_Click(sender As System.Object, e As System.EventArgs) Handles btnReport.Click
        report()
    End Sub

    ''' <summary>
    ''' Both events are handled, so one user pick can run the report more than once. Text values
    ''' that match no branch leave the pickers unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboDate.SelectedIndexChanged, cboDate.SelectionChangeCommitted
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            'First get the days and year and month of THIS month
            Dim mDay As Integer = 1
            Dim mYear As Integer = Now.Year
            Dim mMonth As Integer = Now.Month
            Dim mDays As Integer = Date.DaysInMonth(mYear, mMonth)
            'With these numbers declare the dates we need as start and end dates
            Dim stDay As New Date(Now.Year, Now.Month, 1)
            Dim eDay As New Date(Now.Year, Now.Month, mDays)
            dtpfrom.Value = stDay
            dtpto.Value = eDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            Dim mDay As Integer = 1
            Dim mYear As Integer = Now.Year
            Dim mMonth As Integer = Now.Month
            Dim mDays As Integer = Date.DaysInMonth(mYear, mMonth)
            Dim stDay As New Date(Now.Year, Now.Month, 1)
            Dim eDay As Date = Date.Today
            dtpfrom.Value = stDay
            dtpto.Value = eDay
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then
            ' A TimeSpan of 1 is one tick, so subtracting it from today's midnight gives
            ' 23:59:59.9999999 of the previous day. fillDT and Dates take .Date, so they still see
            ' yesterday.
            Dim yD As New TimeSpan(1)
            Dim yesterdayDate As Date = Now.Date.Subtract(yD)
            dtpfrom.Value = yesterdayDate
            dtpto.Value = yesterdayDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            'First get the days, year and month of last month
            Dim mDay As Integer = 1
            ' In January this gives 0, which wraps to December of the previous year. For example,
            ' in March it gives February, and DaysInMonth returns 28 or 29.
            Dim mMonth As Integer = (Now.Month - 1)
            Dim mYear As Integer
            If mMonth = 0 Then
                mMonth = 12
                mYear = Now.Year - 1
            Else
                mYear = Now.Year
            End If
            Dim firstDay As New Date(mYear, mMonth, 1)
            Dim mDays As Integer = Date.DaysInMonth(mYear, mMonth)
            Dim endDay As New Date(mYear, mMonth, mDays)
            dtpfrom.Value = firstDay
            dtpto.Value = endDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            Dim stDate As New Date(Now.Year, 1, 1)
            Dim eDate As New Date(Now.Year, 12, 31)
            dtpfrom.Value = stDate
            dtpto.Value = eDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            Dim stDate As New Date((Now.Year - 1), 1, 1)
            Dim eDate As New Date((Now.Year - 1), 12, 31)
            dtpfrom.Value = stDate
            dtpto.Value = eDate
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year to date" Then
            Dim stDate As New Date(Now.Year, 1, 1)
            Dim eDate As Date = Date.Today
            dtpfrom.Value = stDate
            dtpto.Value = eDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            Dim stDate As New Date((Now.Year - 1), 1, 1)
            ' The same calendar date one year back. On 29 February, AddYears returns 28 February
            ' of the previous year.
            Dim eDate As Date = Date.Today.AddYears(-1)
            dtpfrom.Value = stDate
            dtpto.Value = eDate
            btnReport.PerformClick()

        End If
    End Sub

    Private Sub dtpFrom_CloseUp(sender As System.Object, e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Moving the start past the end drags the end forward, so the range sent to fillDT is
            ' never reversed.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As System.Object, e As System.EventArgs) Handles dtpto.CloseUp
        Try
            ' Moving the end before the start pulls the start back to match it.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
