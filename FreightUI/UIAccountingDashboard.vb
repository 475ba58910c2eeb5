' Builds an accounting dashboard from MySQL data. On load it sets both date-range pickers to the
' current calendar year, fills three dataset tables from stored procedures behind three report
' viewers, and loads yearly revenue charges into an ObjectListView. The income/expense and
' breakdown fills read the period from the shared date1/date2 fields. All three fills reuse one
' data adapter, replacing its SelectCommand before each fill. The fills are Async Subs, so Load
' starts them without waiting for any to finish.
Imports LansaVex
Imports MySql.Data.MySqlClient

Imports BrightIdeasSoftware
Imports Microsoft.Reporting.WinForms
Public Class UIAccountingDashboard

    Private mycon As New conn
    Private datefrom As Date
    Private dateto As Date
    ''' <summary>
    ''' date1 and date2 hold the period sent to the income/expense and breakdown procedures; they
    ''' are set at load and again when the income/expense To picker closes.
    ''' </summary>
    Private date1 As Date
    Private date2 As Date


    Private Sub UIAccountingDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' For year Y this gives January 1 of Y through December 31 of Y, so the dashboard opens on
        ' the whole current year.
        date1 = New Date(Now.Year, 1, 1)
        date2 = New Date(Now.Year, 12, 31)

        Me.dtpIncExpFrom.Value = date1
        Me.dtpIncExpTo.Value = date2

        Me.dtpRevYrFrom.Value = date1
        Me.dtpRevYrTo.Value = date2

        fillDTIncomeExpenses()
        fillDTExpensesBreakdown()
        fillDTUnpaidInvoices()
        loadYearlyRev()


    End Sub

    Private Sub loadYearlyRev()


        ' A charge built from zero, empty and Nothing arguments is used only to call
        ' YearlyIncomeByPeriod with the date parts of the revenue pickers.
        Dim acq As New charge(0, "", "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)

        Dim lstchargeyearly = acq.YearlyIncomeByPeriod(Me.dtpRevYrFrom.Value.Date, Me.dtpRevYrTo.Value.Date)
        Me.lvYearlyRevenue.SetObjects(lstchargeyearly)

    End Sub

    Private Sub dtpIncExpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpIncExpTo.CloseUp

        ' The income/expense pickers are read only when the To dropdown closes, so changing just
        ' the From picker refreshes nothing. Unpaid invoices take no dates and are not refilled
        ' here.
        date1 = Me.dtpIncExpFrom.Value.Date
        date2 = Me.dtpIncExpTo.Value.Date

        fillDTIncomeExpenses()
        fillDTExpensesBreakdown()

    End Sub

    Private Sub dtpRevYrTo_CloseUp(sender As Object, e As EventArgs) Handles dtpRevYrTo.CloseUp
        loadYearlyRev()
    End Sub

    Private Sub lvYearlyRevenue_AboutToCreateGroups(sender As Object, e As BrightIdeasSoftware.CreateGroupsEventArgs) Handles lvYearlyRevenue.AboutToCreateGroups

        'get total revenue of each group
        Dim totalRevenue As Decimal = 0
        Dim revenueYear As String = ""
        Dim lstchargeYear As New ArrayList
        'calculate group total
        For Each group As OLVGroup In e.Groups
            totalRevenue = 0

            For Each obj As OLVListItem In group.Items
                Dim cht As charge = CType(obj.RowObject, charge)
                totalRevenue += cht.chargeRate
                revenueYear = cht.YearCleared
            Next

            'add the fields into new list of object
            Dim acq As New charge(0, "", "", 0, totalRevenue, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, revenueYear, False, Nothing)

            lstchargeYear.Add(acq)

            ' The N format adds thousands separators and two decimals, so 350.5 prints as 350.50
            ' after the group's original header.
            group.Header = String.Format("(Total Revenue={0} {1:N})", group.Header, totalRevenue)

        Next

        'finally set object list view
        Me.lvTotalYearlyRevenue.SetObjects(lstchargeYear)

    End Sub

    Private Sub lvTotalYearlyRevenue_FormatCell(sender As Object, e As BrightIdeasSoftware.FormatCellEventArgs) Handles lvTotalYearlyRevenue.FormatCell

        If e.ColumnIndex = Me.OlvColumn3.Index Then
            Dim cht As charge = CType(e.Model, charge)
            e.SubItem.ForeColor = Color.DarkBlue
        End If
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub

    Private Sub dtpIncExpTo_ValueChanged(sender As Object, e As EventArgs) Handles dtpIncExpTo.ValueChanged

    End Sub

    Private Sub lnkRefreshUnpaidInvoice_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshUnpaidInvoice.LinkClicked
        fillDTUnpaidInvoices()
    End Sub

    Public Async Sub fillDTIncomeExpenses()
        Dim cmd As New MySqlCommand
        ' Clearing the table first makes each run replace the rows instead of adding to them.
        dsAccountingData.dtTotalIncomeExpenseSummary.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptTotalIncomeExpenseSummaryByPeriod"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pDate1", date1)
                    .Parameters.AddWithValue("pDate2", date2)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Awaiting the fill keeps the UI responsive, and the report refresh runs only after
            ' the table has rows.
            Await MySqlDataAdapter1.FillAsync(dsAccountingData.dtTotalIncomeExpenseSummary)

            'for reporting
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' cmd.Connection stays Nothing when connect returns False, so in that case no message
            ' is shown and no close is attempted.
            If cmd.Connection IsNot Nothing Then MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub

    Public Async Sub fillDTUnpaidInvoices()

        Dim cmd As New MySqlCommand
        dsAccountingData.dtUnpaidInvoices.Clear()
        Try
            ' No parameters are passed, so the unpaid total does not depend on the selected dates.
            If mycon.connect Then
                With cmd

                    .Connection = mycon._cn
                    .CommandText = "SelectTotalUnpaidInvoices"
                    .CommandType = CommandType.StoredProcedure

                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Await MySqlDataAdapter1.FillAsync(dsAccountingData.dtUnpaidInvoices)

            'for reporting

            ReportViewer2.RefreshReport()


        Catch ex As Exception
            If cmd.Connection IsNot Nothing Then MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub

    Public Async Sub fillDTExpensesBreakdown()

        Dim cmd As New MySqlCommand
        ' Unlike the other two fills, this one fills a table in dsReports, and the procedure takes
        ' pDateFrom/pDateTo names for the same date1/date2 period.
        dsReports.dtExpensesBreakdown.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectGroupExpensesByMainAccount"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pDateFrom", date1)
                    .Parameters.AddWithValue("pDateTo", date2)


                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Await MySqlDataAdapter1.FillAsync(dsReports.dtExpensesBreakdown)

            'for reporting
            ReportViewer3.RefreshReport()

        Catch ex As Exception
            If cmd.Connection IsNot Nothing Then MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub

End Class
