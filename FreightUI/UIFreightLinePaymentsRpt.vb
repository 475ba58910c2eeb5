' Loads freight line payments, agent commission payable, document fees payable and company details
' for a chosen date range into typed datasets, then redraws a report viewer. The refresh button
' runs Report, which refills each table in turn through one shared connection helper and one
' shared data adapter. The period combo sets both date pickers and then clicks refresh. The
' currency combo only stores an id that the doc fee query reads, so a new currency shows up only
' on the next refresh.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIFreightLinePaymentsRpt
    Dim datefrom, dateto As Date
    ''' <summary>
    ''' Shared connection helper: each fill calls connect, uses its connection, then closes it in
    ''' Finally, so no connection stays open between fills.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Stays 0 until a currency is picked, and only the doc fee procedure receives it.
    ''' </summary>
    Private currID As Integer
    Private Sub UIFreightLinePayments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadCur()
    End Sub
    ''' <summary>
    ''' Any error while loading currencies is swallowed, which leaves the combo empty with no
    ''' message.
    ''' </summary>
    Private Sub loadCur()
        Try
            Dim load As New loadsticombos
            load.loadfreightSetupCurrencies(cboCurrencies)
        Catch ex As Exception

        End Try
    End Sub
    'fill the dataset containing freightline payments
    Sub fillFreightDetailsLineFreightDT()
        Dim cmd As New MySqlCommand
        Try
            ' Clearing first stops a repeated refresh from appending this period's rows onto the
            ' previous period's rows.
            DsFreight.dtFreight1.Clear()
            ' When connect returns False, the table stays cleared and no message is shown.
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectFreightPaymentsMadeRpt"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part is passed, so a picker value of 23:59 on the 5th is sent
                    ' as the 5th.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                ' The adapter is shared by every fill, and SelectCommand is replaced each time, so
                ' these fills must run one after another.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtFreight1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Runs on success and on failure; Connection is Nothing only if an error came before
            ' it was assigned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    'fill the dataset containing the agent commission  payable
    Sub fillFreightCommission()
        Dim cmd As New MySqlCommand
        Try
            DsFreight.dtMonthlyCommision.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectFreightCommissionByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtMonthlyCommision)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    'fill the dataset containing the doc fee  payable
    Sub fillFreightDocFee()
        Dim cmd As New MySqlCommand
        Try
            DsFreight.dtMonthlyDocFee.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectFreightDocCommissionByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    ' Sends 0 if no currency has been selected yet.
                    .Parameters.AddWithValue("pCurrencyID", currID)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtMonthlyDocFee)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            DsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    ' Plain text query with no parameters, so the whole companydetails table is
                    ' loaded.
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
    Sub Dates()
        Try

            ' Holds exactly one row: it is cleared and then one row is added with the current
            ' picker range, and any error is silently ignored.
            DsInvoice.dtDates.Clear()
            Dim i As DataColumn = DsInvoice.Tables("dtDates").Columns(0)

            Dim dr As DataRow = DsInvoice.Tables("dtDates").NewRow
            dr("datefrom") = dtpfrom.Value.Date
            dr("dateto") = dtpto.Value.Date
            DsInvoice.dtDates.Rows.Add(dr)

        Catch ex As Exception

        Finally

        End Try

    End Sub
    Private Sub Report()
        ' Every table is filled before RefreshReport, so the viewer redraws once with all the data
        ' for the same range.
        companydetails()
        Dates()
        fillFreightDetailsLineFreightDT()
        fillFreightCommission()
        fillFreightDocFee()
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim month, days, lastmonth As Integer
            Dim start, end1 As Date
            ' Options are matched by their exact combo text; text that matches no option changes
            ' nothing.
            If (cboDate.Text = "Today") Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                ' PerformClick raises btnRefresh_Click, which runs Report with the new range.
                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "This month") Then
                days = 1
                ' The variable month actually holds a day count: for a 30-day month, end1 becomes
                ' the 30th.
                month = DateTime.DaysInMonth(Now.Year, Now.Month)
                start = New DateTime(Now.Year, Now.Month, 1)
                end1 = New DateTime(Now.Year, Now.Month, month)
                dtpfrom.Value = start
                dtpto.Value = end1
                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "This month to date") Then
                days = 1
                month = DateTime.DaysInMonth(Now.Year, Now.Month)
                start = New DateTime(Now.Year, Now.Month, 1)
                end1 = Date.Today
                dtpfrom.Value = start
                dtpto.Value = end1
                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "Yesterday") Then
                ' TimeSpan(1) is one tick, so start is the last instant of the previous day; the
                ' fills take .Date of it, which gives yesterday.
                Dim oneday As New TimeSpan(1)
                start = Now.Date.Subtract(oneday)
                dtpfrom.Value = start
                dtpto.Value = start
                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "Last month") Then
                days = 1
                ' Run in January, this gives 0, which wraps to December of the previous year, so
                ' the range becomes 1 to 31 December of last year.
                lastmonth = Now.Month - 1
                Dim last_month_year As Integer
                If lastmonth = 0 Then ' this mean the month is december
                    lastmonth = 12
                    last_month_year = Now.Year - 1
                Else
                    last_month_year = Now.Year
                End If
                start = New DateTime(last_month_year, lastmonth, 1)
                month = DateTime.DaysInMonth(last_month_year, lastmonth)
                end1 = New DateTime(last_month_year, lastmonth, month)
                dtpfrom.Value = start
                dtpto.Value = end1
                btnRefresh.PerformClick()

            ElseIf (cboDate.Text = "This year") Then
                start = New DateTime(Now.Year, 1, 1)
                end1 = New DateTime(Now.Year, 12, 31)
                dtpfrom.Value = start
                dtpto.Value = end1

                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "Last year") Then
                start = New DateTime(Now.Year - 1, 1, 1)
                end1 = New DateTime(Now.Year - 1, 12, 31)
                dtpfrom.Value = start
                dtpto.Value = end1

                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "This year to date") Then
                start = New DateTime(Now.Year, 1, 1)
                end1 = Date.Today
                dtpfrom.Value = start
                dtpto.Value = end1

                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "Last year to date") Then
                start = New DateTime(Now.Year - 1, 1, 1)
                ' Ends on today's month and day one year back; on 29 February, AddYears gives 28
                ' February.
                end1 = Date.Today.AddYears(-1)
                dtpfrom.Value = start
                dtpto.Value = end1
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Report()
    End Sub

    Private Sub cboCurrencies_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrencies.SelectedIndexChanged
        ' The cast requires each combo item to be a freightsetup; it only stores the id and does
        ' not refresh the report.
        currID = CType(cboCurrencies.SelectedItem, freightsetup).freightCurrency.freightcurrencyid
    End Sub
End Class
