' Builds a report for a chosen date range: the button handler writes the range into a one-row
' dates table, loads company details, fills the airway bill table from a stored procedure, then
' refreshes ReportViewer3. The two date pickers are the only source of the range. The preset combo
' box just sets them, so a preset takes effect on the next button click. Both loaders reuse
' MySqlDataAdapter1 by swapping in their own SelectCommand, and each closes the shared connection
' in Finally.
Imports Microsoft.Reporting.WinForms
Public Class UIThirdPartyTransportTrips
    Dim mycon As New LansaVex.conn
    Dim datefrom As Date
    Dim dateto As Date
    Dim lb As New loadsticombos
    Private Sub UIAirportActivitiesReport_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    ''' <summary>
    ''' All three tables must be filled before RefreshReport, which renders whatever the datasets
    ''' hold at that moment. A loader that fails shows a message, but the report still refreshes
    ''' with the tables as that loader left them.
    ''' </summary>
    Private Sub btnAllClients_Click(sender As Object, e As EventArgs) Handles btnAllClients.Click
        ClientDates()
        companydetails()
        fillDTAirWaybillsDateCleared()

        ReportViewer3.RefreshReport()
    End Sub
    Public Sub fillDTAirWaybillsDateCleared()
        Dim com As New MySql.Data.MySqlClient.MySqlCommand

        ' Taking .Date drops the time of day, so the procedure gets whole-day bounds even if the
        ' pickers carry a time.
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date

        ' This is cleared before the Try, so if the connection or the procedure fails, the table
        ' stays empty instead of showing the previous range's rows.
        Me.dsReports.dtContainersReleasedAirport.Clear()
        Try
            ' When connect returns False, nothing is filled and no message appears. Connection
            ' stays Nothing, so the Finally skips the Close.
            If mycon.connect = True Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "selectAirwayBillsConsoExport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                ' The adapter is shared with companydetails, so its SelectCommand must be
                ' reassigned before every Fill.
                MySqlDataAdapter1.SelectCommand = com
                MySqlDataAdapter1.Fill(Me.dsReports.dtContainersReleasedAirport)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the shared connection here means each later loader goes through
            ' mycon.connect again instead of reusing an open link.
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Keeps a single row in dtDates. The Clear stops repeated clicks from piling up ranges. Any
    ''' exception, such as a missing column, is caught and ignored, which leaves the table empty.
    ''' </summary>
    Public Sub ClientDates()
        Me.dsInvoice.dtDates.Clear()
        Try
            Dim c As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            Dim R As DataRow = Me.dsInvoice.Tables("dtDates").NewRow
            R.Item("datefrom") = dtpCFromDate.Value.Date
            R.Item("dateto") = dtpCToDate.Value.Date
            Me.dsInvoice.dtDates.Rows.Add(R)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    Private Sub companydetails()
        Dim com As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect = True Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = com
                ' Unlike the airway bill table, this clear sits inside the connect check, so a
                ' failed connection leaves the previous company rows in place.
                Me.dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Only moves the two date pickers; no data is loaded until the button is clicked. The
    ''' comparisons are exact, case-sensitive text matches, so an unlisted entry leaves the pickers
    ''' unchanged. The empty Catch also leaves them as they were.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Dim start As New DateTime
        Dim eend As New DateTime
        Dim days, month, nextm As Integer
        Try


            If cboClientDate.Text = "Today" Then

                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date

            ElseIf cboClientDate.Text = "This month" Then
                nextm = 1
                ' DaysInMonth follows leap years, so in February the range ends on the 28th or
                ' 29th.
                days = Date.DaysInMonth(Now.Year, Now.Month)
                start = New DateTime(Now.Year, Now.Month, 1)
                eend = New DateTime(Now.Year, Now.Month, days)
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend
            ElseIf cboClientDate.Text = "This month to date" Then
                nextm = 1
                days = Date.DaysInMonth(Now.Year, Now.Month)
                start = New DateTime(Now.Year, Now.Month, 1)
                eend = Date.Today
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend

            ElseIf cboClientDate.Text = "Yesterday" Then
                Dim span As New TimeSpan(1)
                start = Now.Date.Subtract(span)
                dtpCFromDate.Value = start
                dtpCToDate.Value = start
            ElseIf cboClientDate.Text = "Last month" Then
                nextm = 1
                ' In January this gives month 0, which wraps to December of the previous year, so
                ' the range runs from 1 to 31 December of last year.
                month = Now.Month - 1
                Dim year As Integer
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If

                start = New DateTime(year, month, 1)
                days = Date.DaysInMonth(year, month)
                eend = New DateTime(year, month, days)
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend

            ElseIf cboClientDate.Text = "Next month" Then
                nextm = 1
                ' In December, month becomes 13 and wraps to January of next year.
                month = Now.Month + 1

                Dim year As Integer
                If month > 12 Then
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If

                start = New DateTime(year, month, 1)
                days = Date.DaysInMonth(year, month)
                eend = New DateTime(year, month, days)
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend

            ElseIf cboClientDate.Text = "Next two months" Then

                nextm = 1
                ' Example: in November, month becomes 13 and wraps to 1 with year plus one. The
                ' range then runs from 1 December to 31 January.
                month = Now.Month + 2
                Dim year As Integer
                If month > 12 Then
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                ' AddMonths handles the year wrap on its own, so the start does not use the year
                ' and month worked out above.
                start = New DateTime(Now.Year, Now.Month, 1).AddMonths(1)
                days = Date.DaysInMonth(year, month)
                eend = New DateTime(year, month, days)
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend

            ElseIf cboClientDate.Text = "This year" Then
                start = New DateTime(Now.Year, 1, 1)
                eend = New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend

            ElseIf cboClientDate.Text = "Last year" Then
                start = New DateTime(Now.Year - 1, 1, 1)
                eend = New DateTime(Now.Year - 1, 12, 31)
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend

            ElseIf cboClientDate.Text = "This year to date" Then
                start = New DateTime(Now.Year, 1, 1)
                eend = Date.Today
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend

            ElseIf cboClientDate.Text = "Last year to date" Then
                start = New DateTime(Now.Year - 1, 1, 1)
                ' On 29 February, AddYears(-1) yields 28 February, because last year has no 29th.
                eend = Date.Today.AddYears(-1)
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend
            ElseIf cboClientDate.Text = "First Quarter" Then
                ' All four quarter presets use fixed calendar quarters of the current year,
                ' whatever today's date is.
                start = New DateTime(Now.Year, 1, 1)
                eend = New DateTime(Now.Year, 3, 31)
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend
            ElseIf cboClientDate.Text = "Second Quarter" Then
                start = New DateTime(Now.Year, 4, 1)
                eend = New DateTime(Now.Year, 6, 30)
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend
            ElseIf cboClientDate.Text = "Third Quarter" Then
                start = New DateTime(Now.Year, 7, 1)
                eend = New DateTime(Now.Year, 9, 30)
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend
            ElseIf cboClientDate.Text = "Fourth Quarter" Then
                start = New DateTime(Now.Year, 10, 1)
                eend = New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = start
                dtpCToDate.Value = eend
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
