' Builds a freight receipts report shown in a ReportViewer. Report runs on form load and on every
' refresh click: it reloads company details, writes the picked date range into a one-row dates
' table, and fills the receipts table from a stored procedure for that range. It then redraws the
' viewer. The preset combo only sets the two date pickers and clicks refresh, so the pickers are
' the single source of the range for both the dates table and the query parameters. The fill
' methods share one data adapter and reassign its SelectCommand each time, so they must run one
' after another.
Imports MySql.Data.MySqlClient

Public Class UIFreightDocumentsReceived
    Private datefrom As Date
    Private dateto As Date
    ''' <summary>
    ''' Shared connection helper. Each fill method calls connect and closes the connection in its
    ''' own Finally block.
    ''' </summary>
    Dim mycon As New LansaVex.conn

    ''' <summary>
    ''' Builds the report once as the form opens, using whatever dates the pickers start with.
    ''' </summary>
    Private Sub UIDocumentsReleased_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Report()

    End Sub
    ''' <summary>
    ''' Clears dtDates before adding the new row, so it holds exactly one row across refreshes. Both
    ''' dates are cut to midnight.
    ''' </summary>
    Sub Dates()
        Try
            DsInvoice.dtDates.Clear()
            Dim dates As System.Data.DataColumn
            dates = DsInvoice.Tables("dtDates").Columns(0)
            Dim rowDate As DataRow

            rowDate = DsInvoice.Tables("dtDates").NewRow
            rowDate("datefrom") = dtpfrom.Value.Date
            rowDate("dateto") = dtpto.Value.Date

            DsInvoice.dtDates.Rows.Add(rowDate)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Maps the preset text to a from/to range on the pickers, then refreshes through the button.
    ''' Text that matches no branch changes neither picker and does not refresh.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            Dim startMonth As Integer
            Dim startDate As Integer
            Dim lastlastofMonth As Integer
            Dim firstOfDate As Date
            Dim lastofDate As Date

            If (cboDate.Text = "Today") Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date

                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "This month") Then
                startDate = 1
                ' DaysInMonth allows for leap years. In February 2024 it gives 29, so the range
                ' ends on 29 February.
                lastlastofMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
                firstOfDate = New Date(Now.Year, Now.Month, 1)
                lastofDate = New Date(Now.Year, Now.Month, lastlastofMonth)
                dtpfrom.Value = firstOfDate
                dtpto.Value = lastofDate

                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "This month to date") Then
                startDate = 1
                lastlastofMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
                firstOfDate = New Date(Now.Year, Now.Month, 1)
                ' Ends at today rather than at the month's last day.
                lastofDate = Date.Today
                dtpfrom.Value = firstOfDate
                dtpto.Value = lastofDate

                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "Yesterday") Then
                Dim yesterday As New TimeSpan(1)
                firstOfDate = Now.Date.Subtract(yesterday)
                dtpfrom.Value = firstOfDate
                dtpto.Value = firstOfDate

                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "Last month") Then
                startDate = 1

                ' In January this gives 0, which wraps to December of the previous year. In March
                ' 2024 the range becomes 1 to 29 February 2024.
                startMonth = Now.Month - 1
                Dim startYear As Integer

                If (startMonth = 0) Then
                    startMonth = 12
                    startYear = Now.Year - 1
                Else
                    startYear = Now.Year
                End If

                firstOfDate = New Date(startYear, startMonth, 1)
                lastlastofMonth = DateTime.DaysInMonth(startYear, startMonth)
                lastofDate = New Date(startYear, startMonth, lastlastofMonth)
                dtpfrom.Value = firstOfDate
                dtpto.Value = lastofDate

                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "This year") Then
                firstOfDate = New Date(Now.Year, 1, 1)
                lastofDate = New Date(Now.Year, 12, 31)
                dtpfrom.Value = firstOfDate
                dtpto.Value = lastofDate

                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "Last year") Then
                firstOfDate = New Date(Now.Year - 1, 1, 1)
                lastofDate = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = firstOfDate
                dtpto.Value = lastofDate

                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "This year to date") Then
                firstOfDate = New Date(Now.Year, 1, 1)
                lastofDate = Date.Today
                dtpfrom.Value = firstOfDate
                dtpto.Value = lastofDate

                btnRefresh.PerformClick()
            ElseIf (cboDate.Text = "Last year to date") Then
                firstOfDate = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) keeps the same day a year back. If today is 29 February, it lands
                ' on 28 February.
                lastofDate = Date.Today.AddYears(-1)
                dtpfrom.Value = firstOfDate
                dtpto.Value = lastofDate

                btnRefresh.PerformClick()
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clears dtFreightPayments1 first so repeated refreshes don't pile up rows. If connect returns
    ''' false, nothing is queried and the table stays empty.
    ''' </summary>
    Sub fillReceiptsDT()
        Dim cmd As New MySqlCommand
        Try
            DsFreight.dtFreightPayments1.Clear()
            With cmd
                If mycon.connect Then

                    .Connection = mycon._cn
                    .CommandText = "selectDocReceivedByDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    ' The adapter is shared with the other fill methods, so its SelectCommand must
                    ' be set here before each Fill.
                    Me.MySqlDataAdapter1.SelectCommand = cmd
                    MySqlDataAdapter1.Fill(Me.DsFreight.dtFreightPayments1)

                End If

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The connection is assigned only after connect succeeds, so this check skips closing
            ' when no connection was made.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Fills dtFreightPayments from the summary procedure with the same two date-only parameters.
    ''' Exceptions are caught without a message, and Report does not call this method.
    ''' </summary>
    Sub fillReceiptsSummaryDT()
        Dim cmd As New MySqlCommand
        Try
            DsFreight.dtFreightPayments.Clear()
            With cmd
                If mycon.connect Then

                    .Connection = mycon._cn
                    .CommandText = "selectFreightReceiptsReportSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    Me.MySqlDataAdapter1.SelectCommand = cmd

                End If
                MySqlDataAdapter1.Fill(Me.DsFreight.dtFreightPayments)

            End With

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Reloads every row of companydetails into dtCompanyDetails. The clear happens only after
    ''' connecting, so a failed connect leaves the earlier rows in place.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            With cmd
                If mycon.connect Then

                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                    MySqlDataAdapter1.SelectCommand = cmd
                    Me.DsFreight.dtCompanyDetails.Clear()
                    MySqlDataAdapter1.Fill(Me.DsFreight.dtCompanyDetails)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Company details and dates are loaded before the receipts, and RefreshReport runs last, so
    ''' the viewer draws from freshly filled tables.
    ''' </summary>
    Private Sub Report()
        companydetails()
        Dates()
        fillReceiptsDT()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Runs on user clicks and also from the preset combo through PerformClick.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        Report()
    End Sub
End Class
