' A form that shows driver allowance data for a date range in three report viewers, loading it
' from MySQL stored procedures into typed datasets. The range lives in the two date pickers. The
' preset combo sets both pickers and then clicks Refresh, and report() copies the pickers' date
' parts into datefrom and dateto before any fill method runs, because every query reads those
' fields. Each fill method connects through mycon, points the single shared MySqlDataAdapter1 at
' its own command, fills one table and closes the connection, so the fills must run one after
' another.
Imports MySql.Data.MySqlClient
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory
Imports Microsoft.Reporting.WinForms

Public Class UIDriverAllowance
    ''' <summary>
    ''' Connection helper: connect() reports success as a Boolean and _cn is the connection each
    ''' command uses, which the fill methods close again in their Finally blocks.
    ''' </summary>
    Private mycon As New LansaVex.conn
    ''' <summary>
    ''' Range sent as pdatefrom and pdateto to every stored procedure, holding date parts only and
    ''' set from the pickers in report().
    ''' </summary>
    Private datefrom As Date
    Private dateto As Date
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Stores only the date part of each argument and puts it in the pickers, since Load runs
    ''' report(), which sets both fields again from the pickers.
    ''' </summary>
    Public Sub New(fromdate As Date, todate As Date)

        ' This call is required by the designer.
        InitializeComponent()
        datefrom = fromdate.Date
        dateto = todate.Date
        Me.dtpfrom.Value = fromdate.Date
        Me.dtpto.Value = todate.Date

    End Sub

    ''' <summary>
    ''' Each recognised preset sets both pickers and then clicks Refresh, which runs report(). Text
    ''' matching no branch leaves the pickers and the report as they were, and any exception is
    ''' swallowed.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim firmonth As Integer
            Dim check As Integer = 0
            Dim lastday As Integer
            Dim firdate As Integer

            Dim Fromdate As Date
            Dim todate As Date
            Dim date1 As Date

            If Me.cboDate.Text = "Today" Then
                Me.dtpfrom.Value = Now.Date
                Me.dtpto.Value = Now.Date
                Me.btnRefresh.PerformClick()

            ElseIf Me.cboDate.Text = "This month" Then
                check = 1
                lastday = DateTime.DaysInMonth(Now.Year, Now.Month)
                Fromdate = New DateTime(Now.Year, Now.Month, 1)
                ' DaysInMonth gives the real month end, so a February in a leap year ends on the
                ' 29th.
                todate = New Date(Now.Year, Now.Month, lastday)
                Me.dtpfrom.Value = Fromdate
                Me.dtpto.Value = todate
                Me.btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "This month to date" Then
                check = 1
                lastday = DateTime.DaysInMonth(Now.Year, Now.Month)
                Fromdate = New DateTime(Now.Year, Now.Month, 1)
                todate = Date.Today
                Me.dtpfrom.Value = Fromdate
                Me.dtpto.Value = todate
                Me.btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "Yesterday" Then
                ' Taking one tick from midnight gives the last instant of the previous day. The
                ' pickers keep that time, but report() keeps only the date, so the range is
                ' yesterday alone.
                Dim oneTick As New TimeSpan(1)
                Fromdate = Now.Date.Subtract(oneTick)
                Me.dtpfrom.Value = Fromdate
                Me.dtpto.Value = Fromdate
                Me.btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "Last month" Then
                check = 1
                firmonth = Now.Month - 1
                ' January wraps to December of the previous year, so January of year Y gives
                ' December 1 to December 31 of Y-1.
                If firmonth = 0 Then
                    firmonth = 12
                    firdate = Now.Year - 1
                Else
                    firdate = Now.Year
                End If
                Fromdate = New DateTime(firdate, firmonth, 1)
                lastday = DateTime.DaysInMonth(firdate, firmonth)
                todate = New Date(firdate, firmonth, lastday)
                Me.dtpfrom.Value = Fromdate
                Me.dtpto.Value = todate
                Me.btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "This year" Then
                Fromdate = New DateTime(Now.Year, 1, 1)
                todate = New Date(Now.Year, 12, 31)
                Me.dtpfrom.Value = Fromdate
                Me.dtpto.Value = todate
                Me.btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "Last year" Then
                Fromdate = New DateTime(Now.Year - 1, 1, 1)
                todate = New Date(Now.Year - 1, 12, 31)
                Me.dtpfrom.Value = Fromdate
                Me.dtpto.Value = todate
                Me.btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "This year to date" Then
                Fromdate = New DateTime(Now.Year, 1, 1)
                todate = Date.Today
                Me.dtpfrom.Value = Fromdate
                Me.dtpto.Value = todate
                Me.btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "Last year to date" Then
                Fromdate = New DateTime(Now.Year - 1, 1, 1)
                ' AddYears(-1) on February 29 lands on February 28 of the previous year.
                todate = Date.Today.AddYears(-1)
                Me.dtpfrom.Value = Fromdate
                Me.dtpto.Value = todate
                Me.btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "This Week" Then
                date1 = Date.Today
                ' DayOfWeek counts Sunday as 0, so weeks run Sunday to Saturday: on a Wednesday
                ' (3) it steps back 3 days to Sunday and ends 6 days later.
                Fromdate = date1.AddDays(-CInt(Date.Today.DayOfWeek))
                todate = Fromdate.AddDays(6)
                Me.dtpfrom.Value = Fromdate
                Me.dtpto.Value = todate
                Me.btnRefresh.PerformClick()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Replaces dtDates with exactly one row holding the picker date parts, which match datefrom
    ''' and dateto once report() has set them. Errors are swallowed.
    ''' </summary>
    Sub Dates()
        Try
            Me.dsInvoice.dtDates.Clear()
            Dim dc As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            Dim nr As DataRow = Me.dsInvoice.Tables("dtDates").NewRow
            nr("datefrom") = Me.dtpfrom.Value.Date
            nr("dateto") = Me.dtpto.Value.Date
            Me.dsInvoice.dtDates.Rows.Add(nr)
        Catch ex As Exception

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Runs the full load on first show. ReportViewer2 is refreshed a second time after report()
    ''' has already refreshed all three viewers.
    ''' </summary>
    Private Sub UIOpenInvoices_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        report()
        Me.ReportViewer2.RefreshReport()
    End Sub

    ''' <summary>
    ''' Keeps from no later than to by moving the other picker. CloseUp fires only when the calendar
    ''' dropdown closes, so a date typed into the box is not checked here.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Clears dtDriverAllowance before loading, so rows from an earlier range never mix in. If
    ''' connect() fails the table stays empty, and an error shows its message in a box.
    ''' </summary>
    Sub fillDT()
        Dim sqlcmd As New MySqlCommand
        Try
            Me.dsNorrarix.dtDriverAllowance.Clear()
            If mycon.connect() Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "SelectDriverAllowances"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
                Me.MySqlDataAdapter1.Fill(Me.dsNorrarix.dtDriverAllowance)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The command gets a connection only after connect() succeeded, so this closes exactly
            ' what was opened.
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as fillDT, loading dtDriverAllowanceRequests from its own procedure with the
    ''' same two date parameters.
    ''' </summary>
    Sub fillDTAllowance()
        Dim sqlcmd As New MySqlCommand
        Try
            Me.dsNorrarix.dtDriverAllowanceRequests.Clear()
            If mycon.connect() Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "SelectDriverAllowanceRequests"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
                Me.MySqlDataAdapter1.Fill(Me.dsNorrarix.dtDriverAllowanceRequests)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern again, loading dsReports.dtInterchangeSummary for the range.
    ''' </summary>
    Sub FillInterchangeSummary()
        Dim sqlcmd As New MySqlCommand
        Try
            Me.dsReports.dtInterchangeSummary.Clear()
            If mycon.connect() Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "SelectDriverAllowanceInterchangaeSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtInterchangeSummary)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Loads invoice detail rows for the range into dtOpenInvoicesDetails. report() does not call
    ''' it, and any error is swallowed silently.
    ''' </summary>
    Sub fillDTDetails()
        Dim sqlcmd As New MySqlCommand
        Try
            Me.dsInvoice.dtOpenInvoicesDetails.Clear()
            If mycon.connect() Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "selectClientInvoiceDetailsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtOpenInvoicesDetails)

        Catch ex As Exception
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtCurrency with currency names using plain SQL rather than a procedure. report() does
    ''' not call it.
    ''' </summary>
    Sub currency()
        Dim sqlcmd As New MySqlCommand
        Try
            If mycon.connect() Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)

        Catch ex As Exception
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the company details table. The table is cleared first, and Fill runs only when the
    ''' command received a connection, meaning connect() succeeded.
    ''' </summary>
    Private Sub companydetails()
        Dim sqlcmd As New MySqlCommand
        Try
            If mycon.connect() Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
            End If
            Me.dsFreight.dtCompanyDetails.Clear()
            If sqlcmd.Connection IsNot Nothing Then Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Re-reads the pickers through report(), so manual picker edits take effect only here or
    ''' through a preset.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        report()
    End Sub


    ''' <summary>
    ''' The fields must be set before the fills because every query reads them rather than the
    ''' pickers. Each fill clears its own table, so the viewers show only the current range.
    ''' dtOpenInvoices is cleared here and not refilled. The three viewers redraw only after all
    ''' tables are loaded.
    ''' </summary>
    Private Sub report()
        datefrom = Me.dtpfrom.Value.Date
        dateto = Me.dtpto.Value.Date

        Me.dsInvoice.dtOpenInvoices.Clear()
        Me.dsInvoice.dtDates.Clear()
        companydetails()
        Dates()
        fillDT()
        fillDTAllowance()
        FillInterchangeSummary()

        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer2.RefreshReport()
        Me.ReportViewer3.RefreshReport()
    End Sub

    ''' <summary>
    ''' A refresh of ReportViewer1 reruns the whole load with the current picker dates.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

End Class
