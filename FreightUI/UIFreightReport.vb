' Builds a freight receipts report for a date range taken from two date pickers, which a preset
' list in a combo box can also set. Report runs on load and on each refresh click. It fills the
' company details, a one-row dates table, a receipts summary and the receipt details, then redraws
' the report viewer. Each fill method clears its table, connects through mycon, runs one query
' through the shared data adapter and closes the connection in Finally. Errors while filling show
' a message box, while errors in Dates and in the preset handler are silently ignored.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIFreightReport
    Dim datefrom, dateto As Date
    ''' <summary>
    ''' Shared by all three fill methods, which check connect before they use _cn and close the
    ''' connection when they finish.
    ''' </summary>
    Dim mycon As New conn
    Private Sub UIFreightReport_Load(sender As Object, e As EventArgs) Handles Me.Load


        ' Runs once at startup so the report shows the pickers' initial range without a click.
        Report()

    End Sub


    Sub Dates()

        Try
            ' Clearing first keeps dtDates at a single row, so the report always reads exactly one
            ' from/to pair.
            DsInvoice.dtDates.Clear()

            Dim dc1 As DataColumn
            dc1 = DsInvoice.Tables("dtDates").Columns(0)

            Dim row As DataRow = DsInvoice.Tables("dtDates").NewRow()

            ' Taking .Date drops the time of day, so the stored range runs from midnight to
            ' midnight.
            row("datefrom") = dtpfrom.Value.Date
            row("dateto") = dtpto.Value.Date

            DsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception
        Finally
        End Try

    End Sub

   
    ''' <summary>
    ''' Matches the combo text exactly. Any text not listed leaves the pickers and the report
    ''' unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            Dim currentmnth, currentyr As Integer
            Dim startDate As DateTime
            Dim enddate As DateTime
            Dim addDay As Integer
            Dim monthDays As Integer


            'checks the type of date

            If cboDate.Text = "Today" Then

                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                ' PerformClick runs btnRefresh_Click, so each preset reloads every table with the
                ' pickers' new values.
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This month" Then

                addDay = 1

                ' Gives the last day of the month, for example 29 for February 2024, so the range
                ' covers the whole month.
                monthDays = DateTime.DaysInMonth(Now.Year, Now.Month)

                startDate = New DateTime(Now.Year, Now.Month, 1)

                enddate = New DateTime(Now.Year, Now.Month, monthDays)

                dtpfrom.Value = startDate
                dtpto.Value = enddate

                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then

                addDay = 1

                monthDays = DateTime.DaysInMonth(Now.Year, Now.Month)

                startDate = New DateTime(Now.Year, Now.Month, 1)

                enddate = DateTime.Today

                dtpfrom.Value = startDate
                dtpto.Value = enddate

                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then

                ' A one-tick span puts startDate just before today's midnight, on yesterday's
                ' date. The fill methods use .Date, so they query yesterday.
                Dim ts As New TimeSpan(1)

                startDate = Now.Date.Subtract(ts)
                dtpfrom.Value = startDate
                dtpto.Value = startDate
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "Last month" Then
                addDay = 1

                ' January has no previous month in the same year, so month 0 wraps to December of
                ' the year before.
                currentmnth = Now.Month - 1
                If currentmnth = 0 Then
                    currentmnth = 12
                    currentyr = Now.Year - 1
                Else
                    currentyr = Now.Year
                End If
                startDate = New DateTime(currentyr, currentmnth, 1)

                monthDays = DateTime.DaysInMonth(currentyr, currentmnth)

                enddate = New DateTime(currentyr, currentmnth, monthDays)

                dtpfrom.Value = startDate
                dtpto.Value = enddate

                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then


                startDate = New DateTime(Now.Year, 1, 1)
                enddate = New DateTime(Now.Year, 12, 31)

                dtpfrom.Value = startDate
                dtpto.Value = enddate

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then


                startDate = New DateTime(Now.Year - 1, 1, 1)
                enddate = New DateTime(Now.Year - 1, 12, 31)

                dtpfrom.Value = startDate
                dtpto.Value = enddate

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then


                startDate = New DateTime(Now.Year, 1, 1)
                enddate = DateTime.Today

                dtpfrom.Value = startDate
                dtpto.Value = enddate

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then


                startDate = New DateTime(Now.Year - 1, 1, 1)
                ' The same day one year back. For example, 15 Mar 2025 gives 1 Jan 2024 to 15 Mar
                ' 2024. From 29 Feb, AddYears lands on 28 Feb.
                enddate = DateTime.Today.AddYears(-1)

                dtpfrom.Value = startDate
                dtpto.Value = enddate

                btnRefresh.PerformClick()

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads one row per receipt in the picked range into dtFreightPayments1, through a stored
    ''' procedure that takes pdatefrom and pdateto.
    ''' </summary>
    Sub fillReceiptsDT()
        Dim dd As New MySqlCommand

        Try

            DsFreight.dtFreightPayments1.Clear()

            If mycon.connect = True Then
                With dd
                    .Connection = mycon._cn

                    .CommandText = "selectFreightReceiptsReport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                ' The adapter is shared, and each fill replaces its SelectCommand, so fills must
                ' run one after another.
                MySqlDataAdapter1.SelectCommand = dd
                MySqlDataAdapter1.Fill(DsFreight.dtFreightPayments1)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection stays Nothing when connect failed, so the close runs only if the command
            ' was set up.
            If dd.Connection IsNot Nothing Then dd.Connection.Close()
            dd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as fillReceiptsDT, but it fills dtFreightPayments from the summary procedure
    ''' with the same date parameters.
    ''' </summary>
    Sub fillReceiptsSummaryDT()
        Dim dd As New MySqlCommand

        Try

            DsFreight.dtFreightPayments.Clear()

            If mycon.connect = True Then
                With dd
                    .Connection = mycon._cn

                    .CommandText = "selectFreightReceiptsReportSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = dd
                MySqlDataAdapter1.Fill(DsFreight.dtFreightPayments)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If dd.Connection IsNot Nothing Then dd.Connection.Close()
            dd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()

        Dim dd As New MySqlCommand
        Try
            DsFreight.dtCompanyDetails.Clear()
            If mycon.connect = True Then
                With dd
                    .Connection = mycon._cn

                    ' Fetches every row and column of companydetails for the report header data.
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = dd
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If dd.Connection IsNot Nothing Then dd.Connection.Close()
            dd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' All data tables are filled before RefreshReport, so the viewer draws from the current range
    ''' and not stale rows.
    ''' </summary>
    Private Sub Report()

        companydetails()
        Dates()
        fillReceiptsSummaryDT()
        fillReceiptsDT()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click

        Report()

    End Sub
End Class
