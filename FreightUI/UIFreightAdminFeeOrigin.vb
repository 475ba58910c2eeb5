' Builds an admin fee report by origin for a date range chosen on two date pickers. Report loads
' the company details, writes the range into a one-row table, loads the currency names, runs a
' stored procedure for the fee rows and then refreshes the report viewer. The preset combo sets
' both pickers and clicks the refresh button, which runs Report again. All queries share one data
' adapter and the connection from mycon, and each query closes that connection in its Finally
' block.
Imports MySql.Data.MySqlClient
Imports LansaVex 'Integration of convenient way of connection
Public Class UIFreightAdminFeeOrigin
    Dim datefrom, dateto As DateTime
    ''' <summary>
    ''' Each query calls connect and only then uses _cn, so no query runs while connect returns
    ''' False.
    ''' </summary>
    Dim mycon As New conn ' Instance for convenient connection
    Private Sub UIFreightReceiptsOrigin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Builds the report once on load with the pickers' starting values.
    ''' </summary>
    Private Sub UIFreightReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Report()
    End Sub
    Public Sub Dates()
        Try
            ' Clearing first keeps the table at a single row, so the report always reads one date
            ' range.
            DsInvoice.dtDates.Clear() 'clear to promote refresh to take place

            Dim dateCol As DataColumn = DsInvoice.Tables("dtDates").Columns(0)
            Dim mcmrow As DataRow = DsInvoice.Tables("dtDates").NewRow

            ' Date drops the time of day, so only whole calendar days reach the report.
            mcmrow("datefrom") = dtpfrom.Value.Date
            mcmrow("dateto") = dtpto.Value.Date

            DsInvoice.dtDates.Rows.Add(mcmrow)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Clears dtCurrency before filling it so that repeated refreshes do not pile up duplicate
    ''' currency rows.
    ''' </summary>
    Public Sub currency()
        Dim MycmTemp As New MySqlCommand
        Try
            If mycon.connect = True Then
                With MycmTemp
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                ' The shared adapter's SelectCommand is replaced on each call, so these queries
                ' have to run one after another.
                MySqlDataAdapter1.SelectCommand = MycmTemp
                DsFreight.dtCurrency.Clear()
                MySqlDataAdapter1.Fill(DsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is set only inside the connect branch; when connect fails it stays
            ' Nothing and the close is skipped.
            If MycmTemp.Connection IsNot Nothing Then MycmTemp.Connection.Close()
            MycmTemp.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then clicks Refresh; text that matches no branch changes
    ''' nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            Dim MonthIndex As Integer
            Dim DaysInMonth As Integer
            Dim startday, lastdayofmonth As DateTime

            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                MonthIndex = 1

                ' For February 2024 this gives 29, so the range runs from 1 to 29 February.
                DaysInMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
                startday = New Date(Now.Year, Now.Month, MonthIndex)
                lastdayofmonth = New Date(Now.Year, Now.Month, DaysInMonth)

                dtpfrom.Value = startday
                dtpto.Value = lastdayofmonth

                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then

                MonthIndex = 1

                DaysInMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
                startday = New Date(Now.Year, Now.Month, MonthIndex)

                lastdayofmonth = DateTime.Today.Date


                dtpfrom.Value = startday
                dtpto.Value = lastdayofmonth

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is a single tick, so midnight minus one tick lands on the previous
                ' day at 23:59:59.9999999; the queries take .Date and so see yesterday.
                Dim time = New TimeSpan(1)
                startday = Now.Date.Subtract(time)
                dtpfrom.Value = startday
                dtpto.Value = startday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then

                MonthIndex = 1
                Dim months As Integer = Now.Month - 1
                Dim year As Integer

                ' In January, month 0 becomes December of the previous year, so January 2025 gives
                ' 1 to 31 December 2024.
                If months = 0 Then
                    months = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If

                startday = New Date(year, months, MonthIndex)
                DaysInMonth = DateTime.DaysInMonth(year, months)
                lastdayofmonth = New Date(year, months, DaysInMonth)

                dtpfrom.Value = startday
                dtpto.Value = lastdayofmonth

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then


                startday = New Date(Now.Year, 1, 1)

                lastdayofmonth = New Date(Now.Year, 12, 31)

                dtpfrom.Value = startday
                dtpto.Value = lastdayofmonth

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then


                startday = New Date(Now.Year - 1, 1, 1)

                lastdayofmonth = New Date(Now.Year - 1, 12, 31)

                dtpfrom.Value = startday
                dtpto.Value = lastdayofmonth

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then


                startday = New Date(Now.Year, 1, 1)

                lastdayofmonth = DateTime.Today.Date


                dtpfrom.Value = startday
                dtpto.Value = lastdayofmonth

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then


                startday = New Date(Now.Year - 1, 1, 1)

                ' AddYears keeps the day and month, except that 29 February becomes 28 February.
                lastdayofmonth = DateTime.Today.Date.AddYears(-1)


                dtpfrom.Value = startday
                dtpto.Value = lastdayofmonth

                btnRefresh.PerformClick()
            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The table is cleared before connecting, so a failed connection leaves it empty and the
    ''' report shows no rows.
    ''' </summary>
    Public Sub fillReceiptsDT()
        Dim MyCmTemp As New MySqlCommand
        Try
            DsFreight.dtFreightPayments1.Clear()

            If mycon.connect = True Then
                With MyCmTemp
                    .Connection = mycon._cn
                    .CommandText = "selectFreightAdminfeeReportOrigin"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part of each picker is passed, so the procedure receives
                    ' whole-day bounds.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = MyCmTemp
                MySqlDataAdapter1.Fill(DsFreight.dtFreightPayments1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If MyCmTemp.Connection IsNot Nothing Then MyCmTemp.Connection.Close()
            MyCmTemp.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads every company detail row, clearing the table first for the same refresh reason as the
    ''' other queries.
    ''' </summary>
    Private Sub companydetails()
        Dim MycmTemp As New MySqlCommand
        Try
            DsFreight.dtCompanyDetails.Clear()
            If mycon.connect = True Then
                With MycmTemp
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = MycmTemp
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If MycmTemp.Connection IsNot Nothing Then MycmTemp.Connection.Close()
            MycmTemp.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Every table is filled before RefreshReport so that the viewer draws the current range; Dates
    ''' copies the pickers into dtDates for the report to show.
    ''' </summary>
    Private Sub Report()

        companydetails()
        Dates()
        currency()
        fillReceiptsDT()

        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Also triggered through PerformClick by each preset in the date combo.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Report()
    End Sub
End Class
