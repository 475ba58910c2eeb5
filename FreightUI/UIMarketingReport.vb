''' <summary>
''' Builds a marketing-activity report by filling typed DataSet tables and then refreshing
''' ReportViewer1. Committing a status in cboSearchByStatus builds the period report, with campaigns
''' filtered by the myuserid value, the status text and the picker dates. The refresh button builds
''' the open report, with pipeline campaigns filtered only by myuserid. Both paths load company
''' details, a date-range row and a title row first, and call RefreshReport last so the viewer reads
''' the new rows. The one _cm command is reused by every database fill, and the two date pickers are
''' set by cboDate presets and kept in order by the close-up handlers.
''' </summary>
Public Class UIMarketingReport
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Every fill sets Connection, CommandText and CommandType again before use, so no earlier
    ''' settings carry over; only the two campaign fills add parameters, and they clear them
    ''' afterwards.
    ''' </summary>
    Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
    Private Sub UIMarketingReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub ReportPeriod()
        companydetails()
        Dates()
        ExpectedTitle()
        fillDTPeriod()
        ' Runs after all tables are filled; called earlier, the viewer would show the previous
        ' contents.
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub ReportOpen()
        companydetails()
        Dates()
        ExpectedTitleOpen()
        fillDTOpen()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Replaces dtCompanyDetails with every row of companydetails; if connect returns False the
    ''' table stays empty, and any error is shown in a message box.
    ''' </summary>
    Private Sub companydetails()
        Try
            ' Clearing first stops repeated refreshes from appending duplicate company rows.
            dsFreight.dtCompanyDetails.Clear()
            If mycon.connect() = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes one row holding the date parts of both pickers, so times of day never reach the
    ''' report; errors are ignored silently.
    ''' </summary>
    Sub Dates()
        Try

            dsInvoice.dtDates.Clear()
            Dim cols As DataColumn
            cols = dsInvoice.Tables("dtDates").Columns(0)
            Dim rows As DataRow
            rows = dsInvoice.Tables("dtDates").NewRow()
            rows("datefrom") = dtpFrom.Value.Date
            rows("dateto") = dtpTo.Value.Date
            dsInvoice.dtDates.Rows.Add(rows)


        Catch ex As Exception
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Clearing and adding one row keeps exactly one title row for the report.
    ''' </summary>
    Sub ExpectedTitle()
        Try

            dsReports.dtTitle.Clear()
            Dim cols As DataColumn
            cols = dsReports.Tables("dtTitle").Columns(0)

            Dim rows As DataRow
            rows = dsReports.Tables("dtTitle").NewRow()
            rows("Title") = "MARKETING ACTIVITIES FOR THE PERIOD"
            dsReports.dtTitle.Rows.Add(rows)

        Catch ex As Exception
        Finally

        End Try
    End Sub
    Sub ExpectedTitleOpen()
        Try

            dsReports.dtTitle.Clear()
            Dim cols As DataColumn
            cols = dsReports.Tables("dtTitle").Columns(0)

            Dim rows As DataRow
            rows = dsReports.Tables("dtTitle").NewRow()
            rows("Title") = "ALL ONGOING MARKETING ACTIVITIES"
            dsReports.dtTitle.Rows.Add(rows)

        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Maps the preset text to picker values and does not rebuild the report; unmatched text leaves
    ''' both pickers unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date

            ElseIf cboDate.Text = "This month" Then
                Dim day As Integer = 1
                Dim lastDay As Integer
                ' For a 29-day February, DaysInMonth returns 29, so the range runs from the 1st to
                ' the 29th.
                lastDay = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim datefrom As New Date(Now.Year, Now.Month, 1)
                Dim datto As New Date(Now.Year, Now.Month, lastDay)
                dtpFrom.Value = datefrom
                dtpTo.Value = datto

            ElseIf cboDate.Text = "This month to date" Then
                Dim day As Integer = 1
                Dim lastDay As Integer

                lastDay = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim datefrom As New Date(Now.Year, Now.Month, 1)
                Dim datto As Date = Date.Today

                dtpFrom.Value = datefrom
                dtpTo.Value = datto
            ElseIf cboDate.Text = "Yesterday" Then
                ' New TimeSpan(1) is one tick, so the result is the last instant of the previous
                ' day; Dates and fillDTPeriod then take .Date, which gives yesterday.
                Dim datPast As TimeSpan = New TimeSpan(1)
                Dim resultDate As Date = Now.Date.Subtract(datPast)
                dtpFrom.Value = resultDate
                dtpTo.Value = resultDate

            ElseIf cboDate.Text = "Last month" Then
                Dim day As Integer = 1
                Dim lastDay As Integer

                Dim myMonthBeforeLast As Integer = 0, myYear As Integer = 0
                myMonthBeforeLast = Now.Month - 1

                ' Month wraps for January: 1 - 1 gives 0, which becomes 12 with the year reduced
                ' by one, giving all of December of the previous year.
                If (myMonthBeforeLast = 0) Then
                    myMonthBeforeLast = 12
                    myYear = Now.Year - 1
                Else
                    myYear = Now.Year
                End If

                Dim datefrom As New Date(myYear, myMonthBeforeLast, 1)
                lastDay = DateTime.DaysInMonth(myYear, myMonthBeforeLast)

                Dim datto As Date = New Date(myYear, myMonthBeforeLast, lastDay)

                dtpFrom.Value = datefrom
                dtpTo.Value = datto

            ElseIf cboDate.Text = "This year" Then
                Dim datefrom As New Date(Now.Year, 1, 1)
                Dim datto As New Date(Now.Year, 12, 31)
                dtpFrom.Value = datefrom
                dtpTo.Value = datto

            ElseIf cboDate.Text = "Last year" Then
                Dim datefrom As New Date(Now.Year - 1, 1, 1)
                Dim datto As New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = datefrom
                dtpTo.Value = datto

            ElseIf cboDate.Text = "This year to date" Then
                Dim datefrom As New Date(Now.Year, 1, 1)
                Dim datto As Date = Date.Today
                dtpFrom.Value = datefrom
                dtpTo.Value = datto

            ElseIf cboDate.Text = "Last year to date" Then
                Dim datefrom As New Date(Now.Year - 1, 1, 1)
                ' Same calendar day one year back; AddYears moves 29 February to 28 February.
                Dim datto As Date = Date.Today.AddYears(-1)
                dtpFrom.Value = datefrom
                dtpTo.Value = datto

            End If

        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Moves the end date up to the start date when the start passes it; this runs only when the
    ''' calendar drop-down closes.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the start-date check: an end date before the start pulls the start back to match.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Calls the stored procedure with four named parameters; the status is the combo's text
    ''' exactly as shown, and the dates lose their time parts.
    ''' </summary>
    Sub fillDTPeriod()
        Try


            dsReports.dtMarketingCampaign.Clear()

            If mycon.connect() = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectMarketingCampaignsByStatusPeriod"
                    .Parameters.AddWithValue("pUserID", myuserid)
                    .Parameters.AddWithValue("pStatus", cboSearchByStatus.Text)
                    .Parameters.AddWithValue("pdatefrom", dtpFrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpTo.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                ' Any error is shown to the user, and the report then shows whatever rows the table
                ' holds.
                MySqlDataAdapter1.Fill(dsReports.dtMarketingCampaign)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The command is reused, so without this the next call would add a second set of
            ' parameters with the same names.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()


        End Try
    End Sub
    ''' <summary>
    ''' Filters only by myuserid, so the picker dates reach the open report only through the dtDates
    ''' row.
    ''' </summary>
    Sub fillDTOpen()
        Try


            dsReports.dtMarketingCampaign.Clear()

            If mycon.connect() = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectMarketingPipelineCampaigns"
                    .Parameters.AddWithValue("pUserID", myuserid)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(dsReports.dtMarketingCampaign)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Cleared for the same reason as in fillDTPeriod, since both methods add parameters to
            ' the shared command.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()


        End Try
    End Sub

    ''' <summary>
    ''' The refresh button always builds the open report and never the period report.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ReportOpen()

    End Sub

    ''' <summary>
    ''' Committing a status immediately rebuilds the period report with the current picker dates.
    ''' </summary>
    Private Sub cboSearchByStatus_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboSearchByStatus.SelectionChangeCommitted
        ReportPeriod()
    End Sub
End Class
