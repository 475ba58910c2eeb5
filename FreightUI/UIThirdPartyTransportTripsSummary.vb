' Builds a third-party trips summary report for a date range chosen on the form. The range comes
' from two date pickers, which the user sets directly or through a preset picked in cboClientDate.
' Clicking btnAllClients stores the range in dsInvoice.dtDates, loads company details, fills four
' dsManagement tables from stored procedures that each take the picker dates as pdatefrom and
' pdateto, and finally refreshes ReportViewer3. Every query method runs through the one shared
' MySqlDataAdapter1 and the shared mycon connection, and closes that connection in its Finally
' block.
Option Explicit On
Option Strict On
Imports MySql.Data.MySqlClient

Public Class UIThirdPartyTransportTripsSummary
    ''' <summary>
    ''' Shared connection wrapper; each query method uses mycon._cn only after mycon.connect returns
    ''' True.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Each fill method rereads these from the pickers before use, so the order of the fills in the
    ''' click handler does not change the range they query.
    ''' </summary>
    Dim datefrom, dateto As Date
    Dim lb As New loadsticombos
    Private Sub UIAirportActivitiesReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' ReportViewer3 is refreshed last so it reads the tables after they are filled. A failing step
    ''' shows its own message box, and the steps after it still run.
    ''' </summary>
    Private Sub btnAllClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllClients.Click
        ClientDates()
        companydetails()
        fillInsideTrucks()
        fillOutsideTrucks()
        fillOutsideTrucks10()
        fillInsideTrucksByMonth()
        Me.ReportViewer3.RefreshReport()
    End Sub
    ''' <summary>
    ''' The table is cleared before connecting, so a failed connect or query leaves it empty instead
    ''' of keeping the previous range's rows.
    ''' </summary>
    Sub fillInsideTrucks()
        Dim mycommand As New MySqlCommand

        ' Taking .Date drops the time of day, so both bounds reach the procedure as midnight of
        ' the chosen days.
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtThirdPartyTrips.Clear()
        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "mgtrptThirdPartyTripsInSide"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                ' The adapter is shared by every query method, so its SelectCommand is replaced
                ' here and the methods must run one after another.
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(dsManagement.dtThirdPartyTrips)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is only set after connect returned True, so this check skips closing when
            ' connecting failed. Being in Finally, the close runs after both success and error.
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as fillInsideTrucks, but it calls mgtrptThirdPartyTripsInsideByMonth and fills
    ''' dtThirdPartyTripsInSideByMonth.
    ''' </summary>
    Sub fillInsideTrucksByMonth()
        Dim mycommand As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtThirdPartyTripsInSideByMonth.Clear()
        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "mgtrptThirdPartyTripsInsideByMonth"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(dsManagement.dtThirdPartyTripsInSideByMonth)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as fillInsideTrucks, but it calls mgtrptThirdPartyTripsOutSide and fills
    ''' dtThirdPartyTripsOutside.
    ''' </summary>
    Sub fillOutsideTrucks()
        Dim mycommand As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtThirdPartyTripsOutside.Clear()
        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "mgtrptThirdPartyTripsOutSide"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(dsManagement.dtThirdPartyTripsOutside)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as fillInsideTrucks, but it calls mgtrptThirdPartyTripsOutSideLimit10 and fills
    ''' dtThirdPartyTripsOutside10.
    ''' </summary>
    Sub fillOutsideTrucks10()
        Dim mycommand As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtThirdPartyTripsOutside10.Clear()
        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "mgtrptThirdPartyTripsOutSideLimit10"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With

                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(dsManagement.dtThirdPartyTripsOutside10)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes the picker range as the single row of dtDates for the report. Any exception is
    ''' ignored without a message, which can leave dtDates empty after the Clear.
    ''' </summary>
    Public Sub ClientDates()
        dsInvoice.dtDates.Clear()
        Dim myrow As DataRow
        Dim mycolumn As DataColumn
        Try
            mycolumn = dsInvoice.Tables("dtDates").Columns(0)
            myrow = dsInvoice.Tables("dtDates").NewRow
            myrow("datefrom") = dtpCFromDate.Value.Date
            myrow("dateto") = dtpCToDate.Value.Date
            dsInvoice.dtDates.Rows.Add(myrow)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Unlike the fill methods, this one clears dtCompanyDetails only after a successful connect,
    ''' so a failed connect leaves the earlier rows in place.
    ''' </summary>
    Private Sub companydetails()
        Dim mycommand As New MySqlCommand

        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Maps the chosen preset text to the two pickers by exact string match; text that matches no
    ''' branch leaves the pickers unchanged. Only the pickers change here, and the report is not
    ''' reloaded until btnAllClients is clicked. Exceptions are ignored silently.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Try
            Dim varday As Integer
            Dim varmonth As Integer
            Dim daysInMonth As Integer
            Dim startDate As New Date
            Dim endDate As New Date
            If cboClientDate.Text = "Today" Then
                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date
            ElseIf cboClientDate.Text = "This month" Then
                varday = 1


                ' The month length comes from Date.DaysInMonth, so month ends of 28, 29, 30 or 31
                ' days are all handled.
                daysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                startDate = New Date(Now.Year, Now.Month, 1)
                endDate = New Date(Now.Year, Now.Month, daysInMonth)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate

            ElseIf cboClientDate.Text = "This month to date" Then
                varday = 1

                daysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                startDate = New Date(Now.Year, Now.Month, 1)
                endDate = Date.Today
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf cboClientDate.Text = "Yesterday" Then
                Dim ts As New TimeSpan(1)
                startDate = Now.Date.Subtract(ts)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = startDate


            ElseIf cboClientDate.Text = "Last month" Then
                varday = 1
                ' In month 1 this gives 0, which is reset to month 12 of the previous year; in
                ' month 3 it gives month 2 of the same year.
                varmonth = Now.Month - 1
                Dim vyear As Integer
                If varmonth = 0 Then
                    varmonth = 12

                    vyear = Now.Year - 1

                Else
                    vyear = Now.Year

                End If

                startDate = New Date(vyear, varmonth, 1)
                ' The day count uses the adjusted year and month, so a February in a leap year
                ' ends on day 29.
                daysInMonth = Date.DaysInMonth(vyear, varmonth)
                endDate = New Date(vyear, varmonth, daysInMonth)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf cboClientDate.Text = "Next month" Then
                varday = 1
                ' In month 12 this gives 13, which becomes month 1 of the next year.
                varmonth = Now.Month + 1
                Dim vyear As Integer
                If varmonth > 12 Then
                    varmonth = varmonth - 12

                    vyear = Now.Year + 1

                Else
                    vyear = Now.Year
                End If
                startDate = New Date(vyear, varmonth, 1)
                daysInMonth = Date.DaysInMonth(vyear, varmonth)
                endDate = New Date(vyear, varmonth, daysInMonth)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate

            ElseIf cboClientDate.Text = "Next two months" Then

                varday = 1

                ' Worked example: in month 11 this gives 13, so the range ends on the last day of
                ' month 1 of the next year; in month 12 it gives 14, which becomes month 2 of the
                ' next year.
                varmonth = Now.Month + 2
                Dim vyear As Integer
                If varmonth > 12 Then
                    varmonth = varmonth - 12

                    vyear = Now.Year + 1
                Else
                    vyear = Now.Year
                End If
                ' The start is the first day of next month; AddMonths moves into the next year
                ' when the current month is 12.
                startDate = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                daysInMonth = Date.DaysInMonth(vyear, varmonth)
                endDate = New Date(vyear, varmonth, daysInMonth)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf cboClientDate.Text = "This year" Then

                startDate = New Date(Now.Year, 1, 1)

                endDate = New Date(Now.Year, 12, 31)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf cboClientDate.Text = "Last year" Then

                startDate = New Date(Now.Year - 1, 1, 1)

                endDate = New Date(Now.Year - 1, 12, 31)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf cboClientDate.Text = "This year to date" Then
                ' The range runs from the first day of the year to today.
                startDate = New Date(Now.Year, 1, 1)

                endDate = Date.Today
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf cboClientDate.Text = "Last year to date" Then
                startDate = New Date(Now.Year - 1, 1, 1)

                ' The end is today's day and month in the previous year; AddYears maps 29 February
                ' to 28 February when the earlier year is not a leap year.
                endDate = Date.Today.AddYears(-1)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf cboClientDate.Text = "First Quarter" Then
                ' The quarter presets always use the current year, whichever quarter today falls
                ' in.
                startDate = New Date(Now.Year, 1, 1)

                endDate = New Date(Now.Year, 3, 31)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf cboClientDate.Text = "Second Quarter" Then
                startDate = New Date(Now.Year, 4, 1)

                endDate = New Date(Now.Year, 6, 30)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf cboClientDate.Text = "Third Quarter" Then
                startDate = New Date(Now.Year, 7, 1)

                endDate = New Date(Now.Year, 9, 30)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            ElseIf cboClientDate.Text = "Fourth Quarter" Then
                startDate = New Date(Now.Year, 10, 1)

                endDate = New Date(Now.Year, 12, 31)
                dtpCFromDate.Value = startDate
                dtpCToDate.Value = endDate
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
