''' <summary>
''' Shows a freight report for a chosen date range by filling the DsFreight and DsInvoice tables
''' that ReportViewer1 reads. A refresh runs Report, which loads company details, writes the range
''' into a one-row dates table, runs two stored procedures with the range from dtpfrom and dtpto,
''' then redraws the viewer. Each cboDate preset sets both pickers and clicks btnRefresh, so presets
''' share that path. All loads share mycon and MySqlDataAdapter1, whose SelectCommand is replaced
''' per call, so they run one after another.
''' </summary>
Public Class UIFreightReceiptsInHouse
    Private datefrom As Date
    Private dateto As Date
    Private mycon As New LansaVex.conn

    Private Sub UIFreightReceiptsInHouse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Clears dtFreight before connecting, so a failed connect or query leaves it empty rather than
    ''' holding the previous range's rows. Only the date part of each picker is passed, so whole
    ''' days are covered. When connect returns False nothing runs and cmd.Connection stays Nothing,
    ''' which the Finally block checks before closing.
    ''' </summary>
    Public Sub fillFreightDetailsDT()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsFreight.dtFreight.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectFreightDetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtFreight)
            End If
        Catch e As Exception
            MessageBox.Show(e.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as fillFreightDetailsDT but fills dtFreight1 from the line-freight procedure;
    ''' the two must not run at once since both reassign the shared adapter's SelectCommand.
    ''' </summary>
    Public Sub fillFreightDetailsLineFreightDT()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsFreight.dtFreight1.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectFreightDetailsLineFreight"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtFreight1)
            End If
        Catch e As Exception
            MessageBox.Show(e.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Clears dtCompanyDetails first so repeated refreshes do not duplicate its rows.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Hands the range to the report as data: after a successful call dtDates holds exactly one row
    ''' with both picker dates. Exceptions here are discarded without a message.
    ''' </summary>
    Public Sub Dates()
        Try
            DsInvoice.dtDates.Clear()
            Dim col As DataColumn = DsInvoice.Tables("dtDates").Columns(0)
            Dim row As DataRow = DsInvoice.Tables("dtDates").NewRow

            row("datefrom") = dtpfrom.Value.Date
            row("dateto") = dtpto.Value.Date

            DsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' All four tables are filled before RefreshReport so the viewer renders from complete data
    ''' rather than stale or empty tables.
    ''' </summary>
    Private Sub Report()
        companydetails()
        Dates()
        fillFreightDetailsDT()
        fillFreightDetailsLineFreightDT()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Report()
    End Sub

    ''' <summary>
    ''' Text matching no preset leaves the pickers and report unchanged, and exceptions in this
    ''' handler are discarded.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            Dim num As Integer
            Dim dayz As Integer
            Dim month As Integer

            Dim start As Date
            Dim ending As Date

            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
                'today
            ElseIf cboDate.Text = "This month" Then
                'This month
                num = 1
                ' DaysInMonth gives the month's last day, e.g. 29 for February of a leap year.
                dayz = Date.DaysInMonth(Now.Year, Now.Month)
                start = New Date(Now.Year, Now.Month, num)
                ending = New Date(Now.Year, Now.Month, dayz)
                dtpfrom.Value = start
                dtpto.Value = ending
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                'This month to date
                num = 1
                dayz = Date.DaysInMonth(Now.Year, Now.Month)
                start = New Date(Now.Year, Now.Month, num)
                ending = Date.Today
                dtpfrom.Value = start
                dtpto.Value = ending
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                'Yesterday
                Dim one_day As New TimeSpan(1)
                ' TimeSpan(1) is one tick, so midnight minus one tick lands at 23:59:59.9999999 of
                ' the previous day; the fill methods take .Date, so the query covers yesterday's
                ' whole date.
                start = Now.Date.Subtract(one_day)
                dtpfrom.Value = start
                dtpto.Value = start
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                'Last Month
                num = 1
                month = Now.Month - 1
                Dim year As Integer

                ' January gives month 0, wrapped to December of the previous year, so a January
                ' run covers December 1 to 31 of last year.
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If

                start = New Date(year, month, 1)

                dayz = Date.DaysInMonth(year, month)

                ending = New Date(year, month, dayz)
                dtpfrom.Value = start
                dtpto.Value = ending
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                'This Year
                start = New Date(Now.Year, 1, 1)
                ending = New Date(Now.Year, 12, 31)
                dtpfrom.Value = start
                dtpto.Value = ending
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                'Last Year
                start = New Date(Now.Year - 1, 1, 1)
                ending = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = start
                dtpto.Value = ending
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                'This year to date
                start = New Date(Now.Year, 1, 1)
                ending = Date.Today
                dtpfrom.Value = start
                dtpto.Value = ending
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                'Last year to date
                start = New Date(Now.Year - 1, 1, 1)
                ' AddYears maps February 29 to February 28 when the earlier year has no leap day.
                ending = Date.Today.AddYears(-1)
                dtpfrom.Value = start
                dtpto.Value = ending
                btnRefresh.PerformClick()
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
