' Shows a destination sales report for a date range chosen with the dtpfrom and dtpto pickers,
' either directly or through a preset in cboDate that then clicks btnReport. A button click and a
' ReportViewer2 refresh both go through report(), which writes the range into DsInvoice.dtDates,
' refills DsReports.dtTransportSales from the selectSaleDestination stored procedure and then
' refreshes the viewer. The pickers' CloseUp handlers keep the start no later than the end.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIDestinationSales

    ''' <summary>
    ''' Connection wrapper for loadTransportSales: its connect result decides whether the query
    ''' runs, and _cn supplies the connection.
    ''' </summary>
    Dim mycon As New conn
    Private Sub UIDestinationSales_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' The table is cleared before connecting, so a failed query or a false connect leaves it empty
    ''' rather than holding the previous range's rows. A false connect shows no message.
    ''' </summary>
    Sub loadTransportSales()

        Dim mycmd As New MySqlCommand

        Try
            DsReports.dtTransportSales.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectSaleDestination"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part of each picker is sent, so any time of day on the pickers
                    ' has no effect on the query.
                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)
                End With

                Me.MySqlDataAdapter1.SelectCommand = mycmd
                Me.MySqlDataAdapter1.Fill(DsReports.dtTransportSales)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Connection is only assigned when connect succeeded, so this closes it only in that
            ' case.
            If mycmd.Connection IsNot Nothing Then
                mycmd.Connection.Close()
            End If
            mycmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and clicks btnReport so the report runs at once. Text that
    ''' matches no preset changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim mon, days, year As Integer
        Dim mfrom As DateTime
        Dim mto As DateTime

        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()

            'This Month 
        ElseIf cboDate.Text = "This month" Then
            days = 1
            days = DateTime.DaysInMonth(Now.Year, Now.Month)
            mfrom = New DateTime(Now.Year, Now.Month, 1)
            mto = New DateTime(Now.Year, Now.Month, days)
            dtpfrom.Value = mfrom
            dtpto.Value = mto
            btnReport.PerformClick()


        ElseIf cboDate.Text = "This month to date" Then
            days = 1
            days = DateTime.DaysInMonth(Now.Year, Now.Month)
            mfrom = New DateTime(Now.Year, Now.Month, 1)
            mto = Date.Today
            dtpfrom.Value = mfrom
            dtpto.Value = mto
            btnReport.PerformClick()

            'yesterday 
        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick, so the result is the last instant of the previous day.
            ' Since the query and dtDates use only .Date, the range is still yesterday only.
            Dim ts As New TimeSpan(1)
            mfrom = Now.Date.Subtract(ts)
            dtpfrom.Value = mfrom
            dtpto.Value = mfrom
            btnReport.PerformClick()

            'last month 
        ElseIf cboDate.Text = "Last month" Then
            days = 1
            ' January wraps around: mon becomes 0, then 12, and the year drops by one, giving
            ' December 1 to 31 of the previous year.
            mon = Now.Month - 1
            If mon = 0 Then
                mon = 12
                year = Now.Year - 1
            Else
                year = Now.Year
            End If
            mfrom = New DateTime(year, mon, 1)
            days = DateTime.DaysInMonth(year, mon)
            mto = New DateTime(year, mon, days)
            dtpfrom.Value = mfrom
            dtpto.Value = mto
            btnReport.PerformClick()

            'this year 
        ElseIf cboDate.Text = "This year" Then
            mfrom = New DateTime(Now.Year, 1, 1)
            mto = New DateTime(Now.Year, 12, 31)
            dtpfrom.Value = mfrom
            dtpto.Value = mto
            btnReport.PerformClick()

            'last year 
        ElseIf cboDate.Text = "Last year" Then
            mfrom = New DateTime(Now.Year - 1, 1, 1)
            mto = New DateTime(Now.Year - 1, 12, 31)
            dtpfrom.Value = mfrom
            dtpto.Value = mto
            btnReport.PerformClick()

            'this year to date 
        ElseIf cboDate.Text = "This year to date" Then
            mfrom = New DateTime(Now.Year, 1, 1)
            mto = Date.Today
            dtpfrom.Value = mfrom
            dtpto.Value = mto
            btnReport.PerformClick()

            'last year to date 
        ElseIf cboDate.Text = "Last year to date" Then
            mfrom = New DateTime(Now.Year - 1, 1, 1)
            ' Ends on the same month and day one year back. AddYears turns February 29 into
            ' February 28.
            mto = Date.Today.AddYears(-1)
            dtpfrom.Value = mfrom
            dtpto.Value = mto
            btnReport.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Rewrites dtDates as a single row holding the current range as strings. Any error is silently
    ''' ignored.
    ''' </summary>
    Sub Dates()
        Try
            Me.DsInvoice.dtDates.Clear()
            Dim x1 As DataColumn = Me.DsInvoice.Tables("dtDates").Columns(0)
            Dim x As DataRow = Me.DsInvoice.Tables("dtDates").NewRow()
            x("datefrom") = dtpfrom.Value.Date.ToString
            x("dateto") = dtpto.Value.Date.ToString
            Me.DsInvoice.dtDates.Rows.Add(x)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Only runs when the calendar dropdown closes. If the new start is after the end, the end
    ''' moves forward to match.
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
    ''' If the new end is before the start, the start moves back to match.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ReportViewer2_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer2.ReportRefresh
        report()
    End Sub
    ''' <summary>
    ''' Both tables are filled before RefreshReport so the viewer reads the current range and rows.
    ''' </summary>
    Private Sub report()
        Dates()
        loadTransportSales()
        Me.ReportViewer2.RefreshReport()
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        report()
    End Sub
End Class
