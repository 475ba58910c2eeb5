' Builds a freight receipts report for a chosen date range and shows it in ReportViewer1. Report
' fills the company details table, writes the range from the two date pickers into
' DsInvoice.dtDates, then runs a stored procedure for the receipts, and only after that refreshes
' the viewer. The range comes from the pickers directly or from a preset chosen in cboDate. A
' preset sets both pickers and starts the same Report path through btnRefresh. Both queries share
' mycon and MySqlDataAdapter1, so they run one after another.
Imports MySql.Data.MySqlClient
Imports LansaVex
Imports Microsoft.Reporting.WinForms

Public Class UIFreightReceiptsOrigin

    Dim datefrom As Date
    Dim dateto As Date

    ''' <summary>
    ''' Connection wrapper used by both queries. Its connect result decides whether each query runs,
    ''' and each query closes the connection in its Finally block.
    ''' </summary>
    Dim mycon As New conn


    Private Sub UIFreightReceiptsOrigin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Handles MyBase.Load alongside the empty handler above, so the report is built once from the
    ''' pickers' initial values when the form opens.
    ''' </summary>
    Private Sub UIFreightReport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Report()

    End Sub

    Sub Dates()

        Try
            Dim col As DataColumn
            Dim row As DataRow

            ' Cleared first so the table holds at most one row, the current range, each time
            ' Report runs. Any exception here is swallowed, so the report may then have no dates.
            DsInvoice.dtDates.Clear()

            col = DsInvoice.Tables("dtDates").Columns(0)
            row = DsInvoice.Tables("dtDates").NewRow()

            row("datefrom") = dtpfrom.Value.Date
            row("dateto") = dtpto.Value.Date

            DsInvoice.dtDates.Rows.Add(row)

        Catch ex As Exception

        Finally

        End Try

    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            ' Each preset sets both pickers and then clicks Refresh, so the report reloads at
            ' once. Text that matches no preset changes nothing.
            If cboDate.Text = "Today" Then
                dtpfrom.Value = (Date.Now).Date
                dtpto.Value = (Date.Now).Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim firstDay As Integer = 1
                Dim lastDay As Integer = (DateTime.DaysInMonth(Date.Now.Year, Date.Now.Month))
                Dim startDt As New DateTime((Date.Now.Year), (Date.Now.Month), firstDay)
                Dim endDt As New DateTime((Date.Now.Year), (Date.Now.Month), lastDay)
                dtpfrom.Value = startDt
                dtpto.Value = endDt
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim firstDay As Integer = 1
                Dim lastDay As Integer = (DateTime.DaysInMonth(Date.Now.Year, Date.Now.Month))
                Dim startDt As New DateTime((Date.Now.Year), (Date.Now.Month), firstDay)
                Dim endDt As DateTime = Date.Today
                dtpfrom.Value = startDt
                dtpto.Value = endDt
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim t As New TimeSpan(1)
                Dim yesterdaydate As DateTime = (Date.Now.Date).Subtract(t)
                dtpfrom.Value = yesterdaydate
                dtpto.Value = yesterdaydate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim firstDay As Integer = 1
                ' In January this gives 0, which wraps to month 12 of the previous year. So month
                ' 1 of year Y becomes day 1 to day 31 of month 12 in year Y-1.
                Dim lastMonth As Integer = Date.Now.Month - 1
                Dim lastYear As Integer
                If lastMonth = 0 Then
                    lastMonth = 12
                    lastYear = Date.Now.Year - 1
                Else
                    lastYear = Date.Now.Year
                End If
                Dim startDt As New DateTime(lastYear, lastMonth, firstDay)
                Dim lastDay As Integer = System.DateTime.DaysInMonth(lastYear, lastMonth)
                Dim endDt As New DateTime(lastYear, lastMonth, lastDay)
                dtpfrom.Value = startDt
                dtpto.Value = endDt
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim startDt As New DateTime((Date.Now.Year), 1, 1)
                Dim endDt As New DateTime((Date.Now.Year), 12, 31)
                dtpfrom.Value = startDt
                dtpto.Value = endDt
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim startDt As New DateTime((Date.Now.Year - 1), 1, 1)
                Dim endDt As New DateTime((Date.Now.Year - 1), 12, 31)
                dtpfrom.Value = startDt
                dtpto.Value = endDt
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim startDt As New DateTime((Date.Now.Year), 1, 1)
                Dim endDt As DateTime = Date.Today
                dtpfrom.Value = startDt
                dtpto.Value = endDt
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim startDt As New DateTime((Date.Now.Year - 1), 1, 1)
                ' Same calendar day one year back. AddYears turns 29 February into 28 February.
                Dim endDt As DateTime = Date.Today.AddYears(-1)
                dtpfrom.Value = startDt
                dtpto.Value = endDt
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Sub fillReceiptsDT()
        Dim cm As New MySqlCommand
        Try

            ' Cleared before the fill so rows from an earlier range do not stay. If connect
            ' returns False, the table stays empty and the report shows no receipts.
            DsFreight.dtFreightPayments1.Clear()

            If mycon.connect Then
                With cm
                    .Connection = mycon._cn
                    .CommandText = "selectFreightReceiptsReportOrigin"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date parts are passed, so both ends reach the procedure as midnight
                    ' values.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = cm
                MySqlDataAdapter1.Fill(DsFreight.dtFreightPayments1)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs after an error too. Connection is Nothing when connect returned False, because
            ' it is then never assigned.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()

        End Try

    End Sub

    Private Sub companydetails()
        Dim cm As New MySqlCommand

        Try
            DsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then
                With cm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                ' fillReceiptsDT reuses this adapter, so its SelectCommand is replaced on every
                ' call.
                MySqlDataAdapter1.SelectCommand = cm
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()

        End Try
    End Sub

    Private Sub Report()

        ' All three tables must be filled before RefreshReport, because the viewer renders from
        ' the dataset's contents at that moment.
        companydetails()

        Dates()

        fillReceiptsDT()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Report()
    End Sub
End Class
