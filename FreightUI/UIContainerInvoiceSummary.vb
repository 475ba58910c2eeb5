' Shows a container invoice summary report for a date range picked on the form. The refresh button
' runs Essentials, which loads currency names and company details into dsFreight and writes the
' range as one row into dsInvoice.dtDates. It then runs InvoiceSummary, which fills
' dsInvoice.dtContainerInvoiceSummary from the rptContainerInvoiceSummary stored procedure, and
' finally redraws ReportViewer1. Every query shares MySqlDataAdapter1 and the mycon connection,
' setting its own SelectCommand and closing the connection afterwards. Preset choices in cboDate
' set both pickers and click refresh, and the close-up handlers keep the start date no later than
' the end date.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIContainerInvoiceSummary
    ''' <summary>
    ''' Each query tests connect before use and takes its connection from _cn.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Set only by InvoiceSummary, from the date part of each picker, and passed as the procedure
    ''' parameters.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    ''' <summary>
    ''' Clears dtDates and adds one row, so the table holds at most one row: the pickers' dates
    ''' without time of day.
    ''' </summary>
    Sub Dates()
        dsInvoice.dtDates.Clear()
        Try

            Dim dtol As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim rwsd As DataRow = dsInvoice.Tables("dtDates").NewRow
            rwsd("datefrom") = dtpFrom.Value.Date
            rwsd("dateto") = dtpTo.Value.Date
            dsInvoice.dtDates.Rows.Add(rwsd)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Clear runs only after connect succeeds, so on a failed connection the earlier currency rows
    ''' stay in dtCurrency.
    ''' </summary>
    Sub currency()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then                                                                        'if connected
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd                                                           'command selected
                dsFreight.dtCurrency.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If
        Catch ex As Exception

        Finally
            ' The shared connection is closed after every query, which is why each method calls
            ' mycon.connect again before its own query.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs the lookups and the date row before InvoiceSummary on every refresh, so the report's
    ''' supporting tables are reloaded each time.
    ''' </summary>
    Sub Essentials()
        currency()
        Dates()
        companydetails()
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub InvoiceSummary()
        Dim cmd As New MySqlCommand
        ' Unlike the lookup tables, this one is cleared before connecting, so a failed connection
        ' or query leaves the report with no rows.
        dsInvoice.dtContainerInvoiceSummary.Clear()
        datefrom = dtpFrom.Value.Date
        dateto = dtpTo.Value.Date
        Try
            If mycon.connect = True Then                                                                        'if connected
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptContainerInvoiceSummary"
                    .CommandType = CommandType.StoredProcedure
                    ' Names must match the stored procedure's parameters; only dates are sent, so
                    ' each range covers whole days.
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = cmd                                                           'command selected
                MySqlDataAdapter1.Fill(dsInvoice.dtContainerInvoiceSummary)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Each preset sets both pickers and then calls PerformClick, which runs btnRefresh_Click and
    ''' reloads the report; any other text does nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim x As Integer
            Dim days As Integer
            Dim y As Integer
            Dim fromdate As Date
            Dim todate As Date
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now().Date
                dtpTo.Value = Now().Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                y = 1
                ' Length of the current month, e.g. 29 for February 2024, giving 1 to 29 February.
                x = Date.DaysInMonth(Now().Year, Now().Month)
                fromdate = New Date(Now().Year, Now().Month, 1)
                todate = New Date(Now().Year, Now().Month, x)
                dtpFrom.Value = fromdate
                dtpTo.Value = todate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                y = 1
                x = Date.DaysInMonth(Now().Year, Now().Month)
                fromdate = New Date(Now().Year, Now().Month, 1)
                todate = Date.Today
                dtpFrom.Value = fromdate
                dtpTo.Value = todate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                ' A one-tick span taken from midnight today lands on yesterday's date just before
                ' midnight; Dates and InvoiceSummary keep only the date part, so the range is
                ' yesterday alone.
                Dim ts As New TimeSpan(1)
                fromdate = Now().Date.Subtract(ts)
                dtpFrom.Value = fromdate
                dtpTo.Value = fromdate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                y = 1
                Dim yr As Integer
                ' Previous month number; January wraps to December of last year, e.g. January 2024
                ' gives 1 to 31 December 2023.
                days = Now().Month - 1
                If days = 0 Then
                    days = 12
                    yr = Now().Year - 1
                Else
                    yr = Now().Year
                End If
                fromdate = New Date(yr, days, 1)
                x = Date.DaysInMonth(yr, days)
                todate = New Date(yr, days, x)
                dtpFrom.Value = fromdate
                dtpTo.Value = todate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                fromdate = New Date(Now().Year, 1, 1)
                todate = New Date(Now().Year, 12, 31)
                dtpFrom.Value = fromdate
                dtpTo.Value = todate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                fromdate = New Date(Now().Year - 1, 1, 1)
                todate = New Date(Now().Year - 1, 12, 31)
                dtpFrom.Value = fromdate
                dtpTo.Value = todate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                fromdate = New Date(Now().Year, 1, 1)
                todate = Date.Today
                dtpFrom.Value = fromdate
                dtpTo.Value = todate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                fromdate = New Date(Now().Year - 1, 1, 1)
                ' Same day one year back, e.g. 15 March 2024 gives 1 January to 15 March 2023;
                ' AddYears turns 29 February into 28 February.
                todate = Date.Today.AddYears(-1)
                dtpFrom.Value = fromdate
                dtpTo.Value = todate
                btnRefresh.PerformClick()

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Runs only when the calendar drop-down closes; if the new start passes the end, the end is
    ''' moved up to match.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirror of the start handler: an end set before the start pulls the start back to it.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Data must be filled before RefreshReport so the viewer draws the new rows.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Essentials()
        InvoiceSummary()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Nothing loads here, so the report stays empty until refresh is clicked or a preset is
    ''' chosen.
    ''' </summary>
    Private Sub UIContainerInvoiceSummary_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub
End Class
