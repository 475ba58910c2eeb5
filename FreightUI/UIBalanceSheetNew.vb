' Builds a balance sheet report for a date range chosen on the form. A refresh first reloads the
' company details and a one-row accounting period, then fills four report tables (assets, equity,
' liabilities, profit), and finally redraws the viewer. Each table is filled from a stored
' procedure that takes the two picker dates. All loaders share one data adapter and the connection
' from mycon, so they must run one after another. Any error is caught and discarded, so a failed
' step leaves its table empty or stale, and the report still renders.
Imports MySql.Data.MySqlClient
Public Class UIBalanceSheetNew
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' The dates come from whatever the pickers hold when report runs; the combo text assigned here
    ''' is compared case-sensitively by the date-range handler.
    ''' </summary>
    Private Sub UIBalanceSheetNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboDate.Text = "This Year"
        report()
    End Sub
    ''' <summary>
    ''' The order is needed because each loader swaps MySqlDataAdapter1.SelectCommand before calling
    ''' Fill, so they cannot overlap; RefreshReport must come last so the viewer reads the filled
    ''' tables.
    ''' </summary>
    Private Sub report()
        companydetails()
        AccountingPeriod()
        loadBalanceSheetAssets()
        loadBalanceSheetEquity()
        loadBalanceSheetLiabilities()
        loadBalanceSheetProfit()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Public Sub AccountingPeriod()
        Try

            ' Clearing first keeps the table at exactly one row per refresh; without it, each run
            ' would append another period row.
            dsReports.dtAccountingPeriod.Clear()
            Dim column1 As System.Data.DataColumn
            Dim row As System.Data.DataRow

            'GET THE FIRST COLUMN AND STORES IT IN COLUM VARIABLE    
            column1 = dsReports.Tables("dtAccountingPeriod").Columns(0)
            'SET ROW TO NEW ROW OF DATATABLE    
            row = dsReports.Tables("dtAccountingPeriod").NewRow()
            row("APDescription") = "BALANCE SHEET: "
            ' Only the date part is stored, so any time of day in the pickers (for example from
            ' the Yesterday option) does not appear in the report header.
            row("accountStartDate") = dtpfrom.Value.Date
            row("accountEndDate") = dtpto.Value.Date
            'ADD ROW TO DATATABLE rows    
            dsReports.dtAccountingPeriod.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    Private Sub companydetails()
        Dim cmdCompany As New MySqlCommand
        Try
            ' If connect returns False, no command is attached and Fill runs with whatever
            ' SelectCommand the adapter already held.
            If mycon.connect Then
                With cmdCompany
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmdCompany
            End If
            dsReports.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsReports.dtCompanyDetails)
        Catch ex As Exception
        Finally
            ' Connection is only set when connect succeeded, so this check avoids closing a
            ' connection that was never assigned; closing the shared connection means each loader
            ' reopens it through connect.
            If cmdCompany.Connection IsNot Nothing Then cmdCompany.Connection.Close()
            cmdCompany.Dispose()
        End Try
    End Sub
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Keeps the range ordered, from <= to, by moving the end date forward to the new start
            ' date; the report is not rerun until the button is pressed.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            ' Same rule from the other side: an end date earlier than the start pulls the start
            ' date back to match it.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub loadBalanceSheetAssets()
        Dim cmdBalanceSheetAssets As New MySqlCommand
        Try
            ' The table is cleared before connecting, so a failed connection or query leaves it
            ' empty instead of showing the previous range's rows.
            dsSolutionReport.dtBalanceSheetAssets.Clear()
            If mycon.connect Then
                With cmdBalanceSheetAssets
                    .Connection = mycon._cn
                    .CommandText = "balanceSheetAssetsDate"
                    .CommandType = CommandType.StoredProcedure
                    ' .Date drops the time of day, so the procedure receives midnight-based dates
                    ' for both bounds.
                    .Parameters.AddWithValue("pDateFrom", DtpFrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", DtpTo.Value.Date)
                    MySqlDataAdapter1.SelectCommand = cmdBalanceSheetAssets
                End With
            End If

            MySqlDataAdapter1.Fill(Me.DsSolutionReport.dtBalanceSheetAssets)

        Catch ex As Exception

        Finally
            If cmdBalanceSheetAssets.Connection IsNot Nothing Then cmdBalanceSheetAssets.Connection.Close()
            cmdBalanceSheetAssets.Dispose()
        End Try
    End Sub
    Public Sub loadBalanceSheetEquity()

        Dim cmdBalanceSheetEquity As New MySqlCommand
        Try
            ' Same pattern as the assets loader: clear, bind the date range to the stored
            ' procedure, then fill through the shared adapter.
            dsSolutionReport.dtBalanceSheetEquity.Clear()
            If mycon.connect Then
                With cmdBalanceSheetEquity
                    .Connection = mycon._cn
                    .CommandText = "balanceSheetEquityDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", DtpFrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", DtpTo.Value.Date)
                    MySqlDataAdapter1.SelectCommand = cmdBalanceSheetEquity
                End With
            End If

            MySqlDataAdapter1.Fill(Me.DsSolutionReport.dtBalanceSheetEquity)
        Catch ex As Exception
        Finally
            If cmdBalanceSheetEquity.Connection IsNot Nothing Then cmdBalanceSheetEquity.Connection.Close()
            cmdBalanceSheetEquity.Dispose()
        End Try
    End Sub
    Public Sub loadBalanceSheetLiabilities()

        Dim cmdBalanceSheetLiabilities As New MySqlCommand
        Try
            ' The target table is named dtBalanceSheetLiability, while the procedure is
            ' balanceSheetLiabilityDate; both must keep matching the dataset and database.
            dsSolutionReport.dtBalanceSheetLiability.Clear()
            If mycon.connect Then
                With cmdBalanceSheetLiabilities
                    .Connection = mycon._cn
                    .CommandText = "balanceSheetLiabilityDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", DtpFrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", DtpTo.Value.Date)
                    MySqlDataAdapter1.SelectCommand = cmdBalanceSheetLiabilities
                End With
            End If

            MySqlDataAdapter1.Fill(Me.DsSolutionReport.dtBalanceSheetLiability)
        Catch ex As Exception
        Finally
            If cmdBalanceSheetLiabilities.Connection IsNot Nothing Then cmdBalanceSheetLiabilities.Connection.Close()
            cmdBalanceSheetLiabilities.Dispose()
        End Try
    End Sub
    Public Sub loadBalanceSheetProfit()


        Dim cmdBalanceSheetProfit As New MySqlCommand
        Try
            ' Profit is loaded last of the four, using the same date bounds, so every section of
            ' the report covers the same period.
            dsSolutionReport.dtBalanceSheetProfit.Clear()
            If mycon.connect Then
                With cmdBalanceSheetProfit
                    .Connection = mycon._cn
                    .CommandText = "BalanceSheetProfitDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", DtpFrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", DtpTo.Value.Date)
                    MySqlDataAdapter1.SelectCommand = cmdBalanceSheetProfit
                End With
            End If

            MySqlDataAdapter1.Fill(dsSolutionReport.dtBalanceSheetProfit)
        Catch ex As Exception
        Finally
            If cmdBalanceSheetProfit.Connection IsNot Nothing Then cmdBalanceSheetProfit.Connection.Close()
            cmdBalanceSheetProfit.Dispose()
        End Try
    End Sub
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        report()
    End Sub

    ''' <summary>
    ''' Wired to both SelectionChangeCommitted and SelectedIndexChanged, so one pick in the list can
    ''' run this handler, and therefore the report, more than once. Options whose text matches no
    ''' branch leave the dates unchanged and run nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted, cboDate.SelectedIndexChanged

        Dim dtToday As Date
        Dim dtLastDay As Date
        Dim dtFirstDay As Date
        Dim iNoOfDays As Integer
        Dim iFirstDay As Integer
        Dim iMonth As Integer
        Dim iYear As Integer
        If cboDate.Text = "Today" Then
            dtpFrom.Value = Now.Date
            dtpTo.Value = Now.Date
            ' PerformClick routes through btnReport_Click, so every preset ends with the same
            ' report() call as a manual refresh.
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            iFirstDay = 1
            ' For a 30-day month DaysInMonth returns 30, so the range is day 1 to day 30 of the
            ' current month.
            iNoOfDays = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            dtFirstDay = New Date(Now.Year, Now.Month, 1)
            dtLastDay = New Date(Now.Year, Now.Month, iNoOfDays)
            dtpFrom.Value = dtFirstDay
            dtpTo.Value = dtLastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            iFirstDay = 1
            iNoOfDays = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            dtFirstDay = New Date(Now.Year, Now.Month, 1)
            dtLastDay = Date.Today
            dtpFrom.Value = dtFirstDay
            dtpTo.Value = dtLastDay
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick, not one day: subtracting it from today's midnight gives the
            ' last instant of yesterday, and the loaders' .Date then turns that into yesterday's
            ' date.
            Dim days As New TimeSpan(1)
            dtToday = Now.Date
            dtToday = dtToday.Subtract(days)
            dtpFrom.Value = dtToday
            dtpTo.Value = dtToday
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            iFirstDay = 1
            ' In January, Month - 1 gives 0, so this becomes month 12 of the previous year and
            ' DaysInMonth gives 31, which yields the whole of the previous December.
            iMonth = Now.Month - 1
            If iMonth = 0 Then
                iMonth = 12
                iYear = Now.Year - 1
            Else
                iYear = Now.Year
            End If
            dtFirstDay = New Date(iYear, iMonth, 1)
            iNoOfDays = System.DateTime.DaysInMonth(iYear, iMonth)
            dtLastDay = New Date(iYear, iMonth, iNoOfDays)
            dtpFrom.Value = dtFirstDay
            dtpTo.Value = dtLastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            ' Fixed calendar bounds; from is set before to, and setting Value in code does not
            ' raise the CloseUp handlers, so no reordering happens between the two assignments.
            dtFirstDay = New Date(Now.Year, 1, 1)
            dtLastDay = New Date(Now.Year, 12, 31)
            dtpFrom.Value = dtFirstDay
            dtpTo.Value = dtLastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            dtFirstDay = New Date(Now.Year - 1, 1, 1)
            dtLastDay = New Date(Now.Year - 1, 12, 31)
            dtpFrom.Value = dtFirstDay
            dtpTo.Value = dtLastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            dtFirstDay = New Date(Now.Year, 1, 1)
            dtLastDay = Date.Today
            dtpFrom.Value = dtFirstDay
            dtpTo.Value = dtLastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            dtFirstDay = New Date(Now.Year - 1, 1, 1)
            ' AddYears keeps the day and month, so the range ends on the same date one year back;
            ' on 29 February it returns 28 February, since last year has no 29th.
            dtLastDay = Date.Today.AddYears(-1)
            dtpFrom.Value = dtFirstDay
            dtpTo.Value = dtLastDay
            btnReport.PerformClick()
        End If

    End Sub


    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
