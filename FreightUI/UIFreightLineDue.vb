''' <summary>
''' Shows a report of freight line amounts due by filling typed dataset tables through one shared
''' MySqlDataAdapter and then refreshing ReportViewer1. On load and from the All button, it loads
''' company details, a one-row period table and every due line. The Refresh button loads the same
''' tables but filters the due lines by the two date pickers. Choosing a preset in cboDate sets both
''' pickers and then clicks Refresh in code. Each fill method clears its table first, so repeated
''' runs replace rows instead of adding to them, and the pickers are the shared state read by both
''' the period row and the filtered query.
''' </summary>
Public Class UIFreightLineDue
    Dim datefrom As Date
    Dim dateto As Date
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' The first view is unfiltered, though dtDates still receives whatever the pickers hold at
    ''' load time.
    ''' </summary>
    Private Sub UIFreightLinePayments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReportaLL()
    End Sub
    ''' <summary>
    ''' Calls the parameterless selectLineFreightDue procedure into dtFreight1; if mycon.connect
    ''' returns False the table is left cleared and empty with no message.
    ''' </summary>
    Sub fillFreightLineDue()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsFreight.dtFreight1.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectLineFreightDue"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtFreight1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The command only gets a connection after a successful connect, so this check skips
            ' the close when connecting failed or threw before assignment.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as fillFreightLineDue, but the procedure receives the picker range, so dtFreight1
    ''' holds only the lines the procedure selects for those days.
    ''' </summary>
    Sub fillFreightLineDueByDate()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsFreight.dtFreight1.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectLineFreightDueByDate"
                    .CommandType = CommandType.StoredProcedure
                    ' Value.Date drops the time of day, so a picker showing a day at 3:45 PM sends
                    ' that day at midnight.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtFreight1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtMonthlyCommision from selectFreightCommissionByPeriod using the same picker range as
    ''' the filtered due query.
    ''' </summary>
    Sub fillFreightCommission()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsFreight.dtMonthlyCommision.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectFreightCommissionByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DsFreight.dtMonthlyCommision)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads every row of companydetails on each report run so the report header data is current.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsFreight.dtCompanyDetails.Clear()
            If mycon.connect = True Then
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
    ''' Rebuilds dtDates as exactly one row holding the picker dates, which the report can use to
    ''' print the period; clearing first prevents a second row.
    ''' </summary>
    Sub Dates()
        Try
            DsInvoice.dtDates.Clear()
            Dim datesCol As DataColumn = DsInvoice.Tables("dtDates").Columns(0)
            Dim datesRow As DataRow = DsInvoice.Tables("dtDates").NewRow
            datesRow.Item("datefrom") = dtpfrom.Value.Date
            datesRow.Item("dateto") = dtpto.Value.Date
            DsInvoice.dtDates.Rows.Add(datesRow)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Tables are filled before RefreshReport so the viewer renders the data just loaded.
    ''' </summary>
    Private Sub ReportaLL()
        companydetails()
        Dates()
        fillFreightLineDue()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportaLLDate()
        companydetails()
        Dates()
        fillFreightLineDueByDate()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Maps each preset text to a from/to pair, then reruns the filtered report; text must match an
    ''' item exactly, and any other text changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim mth As Integer, daysinmonth As Integer, yr As Integer, dayintm As Integer, yester As TimeSpan, currentD As Date, toD As Date
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                ' PerformClick runs btnRefresh_Click, which calls ReportaLLDate with the new
                ' range.
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                dayintm = 1 'This is the first day of the month. You need this so as to define what date to start when generating the report
                ' Not needed for the range itself; the end date here is today.
                daysinmonth = Date.DaysInMonth(Now.Year, Now.Month) 'Getting the number of days in month this month.
                currentD = New Date(Now.Year, Now.Month, dayintm)
                toD = New Date(Now.Year, Now.Month, daysinmonth)
                dtpfrom.Value = currentD
                dtpto.Value = toD
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                dayintm = 1 'This is the first day of the month. You need this so as to define what date to start when generating the report.
                daysinmonth = Date.DaysInMonth(Now.Year, Now.Month) 'Getting the number of days in month this month.
                currentD = New Date(Now.Year, Now.Month, dayintm)
                toD = Date.Today
                dtpfrom.Value = currentD
                dtpto.Value = toD
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                yester = New TimeSpan(1)
                currentD = Now.Date.Subtract(yester)
                dtpfrom.Value = currentD
                dtpto.Value = currentD
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                dayintm = 1 'This is the first day of the month. You need this so as to define what date to start when generating the report
                ' In January mth becomes 0, so it wraps to 12 and the year drops by one, giving 1
                ' to 31 December of the previous year.
                mth = Now.Month - 1
                If mth = 0 Then
                    mth = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If
                currentD = New Date(yr, mth, dayintm)
                ' DaysInMonth makes the end date correct for short months, e.g. 29 for a leap-year
                ' February and 28 otherwise.
                daysinmonth = Date.DaysInMonth(yr, mth)
                toD = New Date(yr, mth, daysinmonth)
                dtpfrom.Value = currentD
                dtpto.Value = toD
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                currentD = New Date(Now.Year, 1, 1)
                ' The whole calendar year is used, so the end date can lie in the future.
                toD = New Date(Now.Year, 12, 31)
                dtpfrom.Value = currentD
                dtpto.Value = toD
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                currentD = New Date(Now.Year - 1, 1, 1)
                toD = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = currentD
                dtpto.Value = toD
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                currentD = New Date(Now.Year, 1, 1)
                toD = Date.Today
                dtpfrom.Value = currentD
                dtpto.Value = toD
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                currentD = New Date(Now.Year - 1, 1, 1)
                ' Ends on today's calendar day one year back; AddYears(-1) on 29 February gives 28
                ' February.
                toD = Date.Today.AddYears(-1)
                dtpfrom.Value = currentD
                dtpto.Value = toD
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Always uses the picker range, whether the user clicked or a cboDate preset triggered it.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ReportaLLDate()
    End Sub

    ''' <summary>
    ''' Returns to the unfiltered list without resetting the pickers or cboDate.
    ''' </summary>
    Private Sub btnAll_Click(sender As Object, e As EventArgs) Handles btnAll.Click
        ReportaLL()
    End Sub
End Class
