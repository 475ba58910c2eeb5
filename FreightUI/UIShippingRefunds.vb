' Loads shipping-line and shipping-agent refund data for a chosen date range into typed datasets
' and shows it in a ReportViewer. A preset in the combo box or the two date pickers set the range.
' The refresh button and the viewer's own refresh both run reports(), which copies the picker
' dates into the shared datefrom/dateto fields before any fill routine reads them. Each fill
' routine builds a fresh command on one connection, reuses the shared MySqlDataAdapter1, closes
' the connection in Finally, and shows errors in a message box.
Imports MySql.Data.MySqlClient
Imports System
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel

Public Class UIShippingRefunds
    ''' <summary>
    ''' datefrom and dateto are assigned only in reports(), so the fill routines see the range of
    ''' the last refresh, not the current picker values.
    ''' </summary>
    Dim mycon As New LansaVex.conn, datefrom As Date, dateto As Date
    Private Sub UIShippingRefunds_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Runs stored procedure selectshippinglinerefund with the range as pdatefrom/pdateto. The
    ''' table is cleared before connecting, so a failed connect leaves it empty rather than showing
    ''' the previous range's rows.
    ''' </summary>
    Public Sub fillshippinglineDT()
        Dim com As New MySqlCommand
        Try
            Me.dsReports.dtShippingLineRefunds.Clear()

            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "selectshippinglinerefund"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                ' All fill routines share this adapter and replace its SelectCommand, so they must
                ' run one after another, as reports() does.
                Me.MySqlDataAdapter1.SelectCommand = com
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtShippingLineRefunds)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection stays Nothing when connect returns False, so this check keeps Finally
            ' from throwing on that path.
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as fillshippinglineDT, using stored procedure selectshippingagentrefund to fill
    ''' dtAgentRefunds.
    ''' </summary>
    Public Sub fillshippingagentDT()
        Dim com As New MySqlCommand
        Try

            Me.dsReports.dtAgentRefunds.Clear()

            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "selectshippingagentrefund"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                Me.MySqlDataAdapter1.SelectCommand = com
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtAgentRefunds)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Refills dtCurrency with every currency name; it takes no parameters and does not depend on
    ''' the date range.
    ''' </summary>
    Public Sub currency()
        Dim com As New MySqlCommand
        Try
            Me.dsFreight.dtCurrency.Clear()
            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = com
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Adds one row holding the picker dates as the report's period. Any error is silently dropped.
    ''' reports() clears dtDates first, so the table holds a single row.
    ''' </summary>
    Public Sub Dates()
        Try
            Dim column1 As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim drow1 As DataRow = dsInvoice.Tables("dtDates").NewRow
            drow1("datefrom") = dtpfrom.Value.Date
            drow1("dateto") = dtpto.Value.Date
            dsInvoice.dtDates.Rows.Add(drow1)
        Catch ex As Exception

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other loaders, the table is cleared only after a successful connect, so on
    ''' failure the previous company rows remain.
    ''' </summary>
    Private Sub companydetails()
        Dim com As New MySqlCommand
        Try
            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = com
                Me.dsFreight.dtCompanyDetails.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Each recognised preset sets both pickers and then clicks Refresh to reload the report. Text
    ''' that matches no preset changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim m As Integer
            Dim y As Integer
            Dim days As Integer
            Dim startDate As Date
            Dim endDate As Date
            If cboDate.Text = "Today" Then

                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then

                m = 1 'month
                y = Now.Year
                ' DaysInMonth gives the real month length, for example 29 for February 2024, so
                ' the end date is 29 February.
                days = Date.DaysInMonth(y, Now.Month)
                startDate = New Date(Now.Year, Now.Month, 1)
                endDate = New Date(Now.Year, Now.Month, days)
                dtpfrom.Value = startDate
                dtpto.Value = endDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then

                m = 1 'month
                y = Now.Year
                days = Date.DaysInMonth(y, Now.Month)
                startDate = New Date(Now.Year, Now.Month, 1)
                endDate = Date.Today
                dtpfrom.Value = startDate
                dtpto.Value = endDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then

                ' TimeSpan(1) is one tick, so subtracting it from midnight gives the last instant
                ' of the previous day. reports() later strips the time with .Date.
                Dim oneDay As New TimeSpan(1)
                Dim yesterday As Date

                yesterday = Now.Date.Subtract(oneDay)
                dtpfrom.Value = yesterday
                dtpto.Value = yesterday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                m = 1 'month
                ' AddMonths handles the year change, for example January 2024 gives December 2023,
                ' so the range becomes 1 to 31 December 2023.
                Dim lastmonthDate As Date = Now.AddMonths(-1)
                Dim lastmonth As Integer = lastmonthDate.Month
                startDate = New Date(lastmonthDate.Year, lastmonth, 1)
                days = Date.DaysInMonth(lastmonthDate.Year, lastmonth)
                endDate = New Date(lastmonthDate.Year, lastmonth, days)
                dtpfrom.Value = startDate
                dtpto.Value = endDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                startDate = New Date(Now.Year, 1, 1)
                endDate = New Date(Now.Year, 12, 31)
                dtpfrom.Value = startDate
                dtpto.Value = endDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                startDate = New Date(Now.Year - 1, 1, 1)
                endDate = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = startDate
                dtpto.Value = endDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                startDate = New Date(Now.Year, 1, 1)
                endDate = Date.Today
                dtpfrom.Value = startDate
                dtpto.Value = endDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                startDate = New Date(Now.Year - 1, 1, 1)
                ' Mirrors today's date one year back. For example, 15 June 2024 gives 1 January
                ' 2023 to 15 June 2023, and 29 February maps to 28 February.
                endDate = Date.Today.AddYears(-1)
                dtpfrom.Value = startDate
                dtpto.Value = endDate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Order matters: the fields must be set before the fills, and dtDates must be cleared before
    ''' Dates() adds its row. RefreshReport comes last so the viewer renders the freshly filled
    ''' tables.
    ''' </summary>
    Private Sub reports()
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        Me.dsInvoice.dtDates.Clear()
        currency()
        companydetails()
        Dates() 'dates of the report
        fillshippingagentDT()
        fillshippinglineDT()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        reports()
    End Sub

    ''' <summary>
    ''' Keeps the range ordered when the start date is picked: a start later than the end pushes the
    ''' end forward to match.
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
    ''' When the end date is picked before the start, the start is pulled back to it, so the range
    ''' collapses to one day.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        UICompanyDeposit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Refresh from the viewer's toolbar reloads all data for the current picker dates instead of
    ''' only re-rendering.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh
        reports()
    End Sub
End Class
