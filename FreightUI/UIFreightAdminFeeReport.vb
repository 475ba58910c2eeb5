''' <summary>
''' Loads a freight admin fee report into a report viewer for the date range set in two date
''' pickers. Report runs on form load and on every refresh click: it fills company details, a
''' one-row date table, currency names and two tables from the same stored procedure, then redraws
''' the viewer. The date preset combo box sets both pickers and clicks refresh, so each preset ends
''' in the same Report pass. All queries share one connection helper and one data adapter, and each
''' replaces the adapter's select command before filling.
''' </summary>
Public Class UIFreightAdminFeeReport
    Dim datefrom As Date
    Dim dateto As Date
    Dim mycon As New LansaVex.conn

    Private Sub UIFreightReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Report()
    End Sub
    Public Sub currency()

        Dim sqlcmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            With sqlcmd
                If mycon.connect Then
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                    MySqlDataAdapter1.SelectCommand = sqlcmd
                End If
            End With
            ' Clearing first stops each refresh from appending a second copy of the currency rows.
            DsFreight.dtCurrency.Clear()
            MySqlDataAdapter1.Fill(DsFreight.dtCurrency)
        Catch ex As Exception
        Finally
            ' The connection is closed even when Fill throws. The check covers the case where
            ' connect returned False and no connection was ever assigned.
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try

    End Sub
    Public Sub Dates()

        Try

            ' The table is cleared so it always holds exactly one row, the range currently in the
            ' pickers.
            DsInvoice.dtDates.Clear()

            Dim ics As DataColumn = DsInvoice.Tables("dtDates").Columns(0)

            'create a row to insert values into
            Dim dr = DsInvoice.Tables("dtDates").NewRow()

            'Enter values 
            dr("datefrom") = dtpfrom.Value.Date
            ' Only the date parts are stored, matching the dates sent to the stored procedure.
            dr("dateto") = dtpto.Value.Date

            'fill to table
            DsInvoice.dtDates.Rows.Add(dr)

        Catch ex As Exception
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Each preset sets both pickers and then clicks refresh, which runs Report. Text that matches
    ''' no preset leaves the pickers unchanged and does not refresh.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim currentMonth, year, lastYear, lastMonth, DaysInMonth As Integer
            Dim dtfrom, dtto As Date
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                currentMonth = 1
                ' For February 2024, DaysInMonth returns 29, so the range becomes 1 Feb to 29 Feb.
                DaysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                dtfrom = New Date(Now.Year, Now.Month, 1)
                dtto = New Date(Now.Year, Now.Month, DaysInMonth)
                dtpfrom.Value = dtfrom
                dtpto.Value = dtto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                currentMonth = 1
                DaysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                dtfrom = New Date(Now.Year, Now.Month, 1)
                dtto = Date.Today
                dtpfrom.Value = dtfrom
                dtpto.Value = dtto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                'Noting that this should be performed when the date changes.
                'Step back from the start of today to get yesterday's date.
                Dim oneTick As New TimeSpan(1)
                ' One tick before midnight is 23:59:59.9999999 on the previous day. The time part
                ' is ignored because the queries and the date table read only .Value.Date.
                dtfrom = Now.Date.Subtract(oneTick)
                dtpfrom.Value = dtfrom
                dtpto.Value = dtfrom
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                currentMonth = 1
                lastMonth = Now.Month - 1  'We want the previous month not the same month as this year.
                ' In January the month steps back to 0, so it wraps to 12 of the previous year. In
                ' January 2025 this gives 1 Dec 2024 to 31 Dec 2024.
                If lastMonth = 0 Then
                    lastMonth = 12
                    lastYear = Now.Year - 1
                Else
                    lastYear = Now.Year
                End If
                dtfrom = New Date(lastYear, lastMonth, 1)
                DaysInMonth = Date.DaysInMonth(lastYear, lastMonth)
                dtto = New Date(lastYear, lastMonth, DaysInMonth)
                dtpfrom.Value = dtfrom
                dtpto.Value = dtto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                dtfrom = New Date(Now.Year, 1, 1)
                dtto = New Date(Now.Year, 12, 31)
                dtpfrom.Value = dtfrom
                dtpto.Value = dtto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                dtfrom = New Date(Now.Year - 1, 1, 1)
                dtto = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = dtfrom
                dtpto.Value = dtto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                dtfrom = New Date(Now.Year, 1, 1)
                dtto = Date.Today
                dtpfrom.Value = dtfrom
                dtpto.Value = dtto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                dtfrom = New Date(Now.Year - 1, 1, 1)
                ' This is the same calendar day one year back. On 29 Feb, AddYears gives 28 Feb of
                ' the previous year.
                dtto = Date.Today.AddYears(-1)
                dtpfrom.Value = dtfrom
                dtpto.Value = dtto
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtFreightPayments1 from the same procedure and range as fillReceiptsSummaryDT. Here
    ''' Fill runs only when the connection succeeded, and any error is shown in a message box rather
    ''' than swallowed.
    ''' </summary>
    Public Sub fillReceiptsDT()
        Dim sqlcmd As New MySql.Data.MySqlClient.MySqlCommand

        Try

            DsFreight.dtFreightPayments1.Clear()

            With sqlcmd
                If mycon.connect Then
                    .Connection = mycon._cn
                    .CommandText = "selectFreightAdminFeeReport"
                    .CommandType = CommandType.StoredProcedure
                    ' Parameter names must match the procedure's parameters. .Date drops the
                    ' picker's time, so the whole of each end day is passed as a date.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    MySqlDataAdapter1.SelectCommand = sqlcmd
                    MySqlDataAdapter1.Fill(DsFreight.dtFreightPayments1)
                End If
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtFreightPayments with the same query result, for the report's summary table. Errors
    ''' here are swallowed silently.
    ''' </summary>
    Public Sub fillReceiptsSummaryDT()
        Dim sqlcmd As New MySql.Data.MySqlClient.MySqlCommand

        Try

            DsFreight.dtFreightPayments.Clear()

            With sqlcmd
                If mycon.connect Then
                    .Connection = mycon._cn
                    .CommandText = "selectFreightAdminFeeReport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    MySqlDataAdapter1.SelectCommand = sqlcmd
                End If
            End With
            ' This Fill sits outside the connect check, so it runs even when connect returned
            ' False.
            MySqlDataAdapter1.Fill(DsFreight.dtFreightPayments)

        Catch ex As Exception
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()

        Dim sqlcmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            With sqlcmd
                If mycon.connect Then
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                    MySqlDataAdapter1.SelectCommand = sqlcmd
                End If
            End With
            DsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The methods run one after another because they share one adapter whose select command each
    ''' replaces. RefreshReport comes last so the viewer reads tables that are already filled.
    ''' </summary>
    Private Sub Report()
        companydetails()
        Dates()
        currency()
        fillReceiptsSummaryDT()
        fillReceiptsDT()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Also triggered by each date preset through PerformClick.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Report()
    End Sub
End Class
