' Shows a report of documents released between two dates picked on the form. Loading the form or
' clicking refresh runs Report, which loads company details, copies the picker range into a
' one-row dates table, fills the released-documents table through a stored procedure and then
' redraws the viewer. Choosing a preset in the date combo only sets the two pickers and clicks
' refresh, so presets reach the data the same way. The fill methods share one data adapter and one
' connection wrapper, each putting in its own command and closing the connection afterwards.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIDocumentsReleased
    Dim datefrom As Date
    Dim dateto As Date
    ''' <summary>
    ''' Connection wrapper shared by the fill methods; its connect result gates each query, and its
    ''' _cn connection is closed in each Finally once a command has used it.
    ''' </summary>
    Dim mycon As New conn
    Private Sub UIDocumentsReleased_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Report()
    End Sub
    ''' <summary>
    ''' Rebuilds the dates table as a single row holding the picker dates with the time stripped;
    ''' clearing first keeps it at one row for whatever reads the current range.
    ''' </summary>
    Public Sub Dates()
        Try
            DsInvoice.dtDates.Clear()
            Dim col As DataColumn = DsInvoice.Tables("dtDates").Columns(0)
            Dim row As DataRow = DsInvoice.Tables("dtDates").NewRow
            row("datefrom") = dtpfrom.Value.Date
            row("dateto") = dtpto.Value.Date
            DsInvoice.dtDates.Rows.Add(row)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim i As Integer
            Dim month As Integer
            Dim year As Integer
            Dim k As Integer
            Dim d1 As Date
            Dim d2 As Date

            ' Each preset only sets the two pickers and clicks refresh, which runs Report; text
            ' matching no preset leaves the pickers and the report as they were.
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                i = 1
                ' k is the month's day count and so the last day, e.g. 29 for February in a leap
                ' year.
                k = Date.DaysInMonth(Now.Year, Now.Month)
                d1 = New Date(Now.Year, Now.Month, 1)
                d2 = New Date(Now.Year, Now.Month, k)
                dtpfrom.Value = d1
                dtpto.Value = d2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                i = 1
                k = Date.DaysInMonth(Now.Year, Now.Month)
                d1 = New Date(Now.Year, Now.Month, 1)
                d2 = Date.Today
                dtpfrom.Value = d1
                dtpto.Value = d2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                ' This TimeSpan is one tick, so midnight today minus it is the last instant of the
                ' previous day; the fill methods read Value.Date, which turns that into
                ' yesterday's date.
                Dim ts As New TimeSpan(1)
                d1 = Now.Date.Subtract(ts)
                dtpfrom.Value = d1
                dtpto.Value = d1
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                i = 1
                ' In January month becomes 0, so it wraps to 12 of the previous year; other months
                ' keep the current year.
                month = Now.Month - 1
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If
                d1 = New Date(year, month, 1)
                k = Date.DaysInMonth(year, month)
                d2 = New Date(year, month, k)
                dtpfrom.Value = d1
                dtpto.Value = d2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                d1 = New Date(Now.Year, 1, 1)
                d2 = New Date(Now.Year, 12, 31)
                dtpfrom.Value = d1
                dtpto.Value = d2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                d1 = New Date(Now.Year - 1, 1, 1)
                d2 = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = d1
                dtpto.Value = d2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                d1 = New Date(Now.Year, 1, 1)
                d2 = Date.Today
                dtpfrom.Value = d1
                dtpto.Value = d2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                d1 = New Date(Now.Year - 1, 1, 1)
                ' Ends on today's day and month one year back; AddYears moves a 29 February to 28
                ' February.
                d2 = Date.Today.AddYears(-1)
                dtpfrom.Value = d1
                dtpto.Value = d2
                btnRefresh.PerformClick()

            End If
        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Passes the picker dates, date part only, as both ends of the range to the stored procedure.
    ''' The table is cleared first, so a failed connect leaves it empty rather than showing the
    ''' previous range.
    ''' </summary>
    Sub fillReceiptsDT()
        Dim comm As New MySqlCommand
        Try
            DsFreight.dtFreightPayments1.Clear()
            If (mycon.connect) Then
                With comm
                    .Connection = mycon._cn
                    .CommandText = "selectDocReleasedByDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                ' The adapter is shared with the other fill methods, so its SelectCommand must be
                ' set here before each Fill.
                MySqlDataAdapter1.SelectCommand = comm
                MySqlDataAdapter1.Fill(DsFreight.dtFreightPayments1)
            End If
        Catch ex As Exception

        Finally
            ' Connection is set only after connect succeeds, so this check skips closing when no
            ' query was prepared.
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Follows the pattern of fillReceiptsDT, but uses the summary procedure and the summary table.
    ''' </summary>
    Sub fillReceiptsSummaryDT()
        Dim comm As New MySqlCommand
        Try
            DsFreight.dtFreightPayments.Clear()
            If (mycon.connect) Then
                With comm
                    .Connection = mycon._cn
                    .CommandText = "selectFreightReceiptsReportSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = comm
            End If
            MySqlDataAdapter1.Fill(DsFreight.dtFreightPayments)
        Catch ex As Exception

        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the companydetails rows into their own table for the report, replacing any earlier
    ''' rows.
    ''' </summary>
    Private Sub companydetails()
        Dim comm As New MySqlCommand
        Try
            If (mycon.connect) Then
                With comm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = comm
            End If
            DsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The data tables must be filled before RefreshReport, since the viewer is redrawn from
    ''' whatever they hold at that moment.
    ''' </summary>
    Private Sub Report()
        companydetails()
        Dates()
        fillReceiptsDT()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Also reached from the date presets through PerformClick.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Report()
    End Sub


End Class
