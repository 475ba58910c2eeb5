' Shows client bills and invoice details for a date range in two report viewers. The range comes
' from the two date pickers, either picked by hand or set by a preset in cboDate. report() copies
' the picker dates into datefrom/dateto, then reloads the data sets in a fixed order and refreshes
' both viewers. Every loader shares mycon and MySqlDataAdapter1: it connects, puts its own
' SelectCommand on the adapter, fills its table and closes the connection in Finally. Exceptions
' in each step are caught and ignored.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports LansaVex
Public Class UIClientBillsByPeriodTotals
    ''' <summary>
    ''' One connection holder shared by every loader; each loader reuses its _cn and closes it when
    ''' done.
    ''' </summary>
    Dim mycon As New conn()
    ''' <summary>
    ''' datefrom and dateto are the stored-procedure parameters for fillDT and fillDTDetails, and
    ''' report() rewrites them from the pickers before each load.
    ''' </summary>
    Dim datefrom As DateTime
    Dim dateto As DateTime
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' Only the date part is kept. Load calls report(), which replaces both fields with the picker
    ''' values.
    ''' </summary>
    Public Sub New(ByVal fromdate As DateTime, ByVal todate As DateTime)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        datefrom = fromdate.Date
        dateto = todate.Date
    End Sub

    ''' <summary>
    ''' Maps each preset label to a from/to pair on the pickers, then clicks Refresh so report()
    ''' runs with the new range. A label that matches no branch changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim monInt As Integer
            Dim year As Integer
            Dim numDaysInMonth As Integer
            Dim firstOfMonth As DateTime
            Dim lastOfMonth As DateTime

            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                monInt = 1
                ' DaysInMonth gives the last day, for example 29 for month 2 in a leap year, so
                ' the range covers the whole month.
                numDaysInMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
                firstOfMonth = New DateTime(Now.Year, Now.Month, 1)
                lastOfMonth = New DateTime(Now.Year, Now.Month, numDaysInMonth)
                dtpfrom.Value = firstOfMonth
                dtpto.Value = lastOfMonth
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                monInt = 1
                numDaysInMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
                firstOfMonth = New DateTime(Now.Year, Now.Month, 1)
                ' The "to date" presets end at Today rather than at the end of the period.
                lastOfMonth = Today
                dtpfrom.Value = firstOfMonth
                dtpto.Value = lastOfMonth
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                Dim yest As New TimeSpan(1)
                firstOfMonth = Now.Date.Subtract(yest)
                dtpfrom.Value = firstOfMonth
                dtpto.Value = firstOfMonth
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                monInt = 1
                ' In month 1 this gives 0, which wraps to month 12 of the previous year.
                Dim lastmonInt = Now.Month - 1
                If lastmonInt = 0 Then
                    lastmonInt = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If
                firstOfMonth = New DateTime(year, lastmonInt, 1)
                numDaysInMonth = DateTime.DaysInMonth(year, lastmonInt)
                lastOfMonth = New DateTime(year, lastmonInt, numDaysInMonth)
                dtpfrom.Value = firstOfMonth
                dtpto.Value = lastOfMonth
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then

                firstOfMonth = New DateTime(Now.Year, 1, 1)
                lastOfMonth = New DateTime(Now.Year, 12, 31)
                dtpfrom.Value = firstOfMonth
                dtpto.Value = lastOfMonth
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                firstOfMonth = New DateTime(Now.Year - 1, 1, 1)
                lastOfMonth = New DateTime(Now.Year - 1, 12, 31)
                dtpfrom.Value = firstOfMonth
                dtpto.Value = lastOfMonth
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                firstOfMonth = New DateTime(Now.Year, 1, 1)
                lastOfMonth = Today
                dtpfrom.Value = firstOfMonth
                dtpto.Value = lastOfMonth
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                firstOfMonth = New DateTime(Now.Year - 1, 1, 1)
                ' The same day one year back, so the range matches this year's elapsed part. A 29
                ' February becomes 28 February.
                lastOfMonth = Today.AddYears(-1)
                dtpfrom.Value = firstOfMonth
                dtpto.Value = lastOfMonth
                btnRefresh.PerformClick()
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Replaces dtDates with a single row holding the picker range, so the report data set carries
    ''' the period being shown.
    ''' </summary>
    Public Sub Dates()
        Try
            Dim BSOpen = dtpfrom.Value.Date
            Dim BSTo = dtpto.Value.Date

            dsInvoice.dtDates.Clear()

            Dim DatesTable As DataColumn
            DatesTable = dsInvoice.Tables("dtDates").Columns(0)
            Dim DatesRow As DataRow
            DatesRow = dsInvoice.Tables("dtDates").NewRow

            DatesRow("datefrom") = BSOpen
            DatesRow("dateto") = BSTo
            dsInvoice.dtDates.Rows.Add(DatesRow)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' The first load builds all data sets from the current picker values. Only ReportViewer2 is
    ''' refreshed here because report() already refreshes both viewers.
    ''' </summary>
    Private Sub UIOpenInvoices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        report()
        ReportViewer2.RefreshReport()
    End Sub

    ''' <summary>
    ''' Keeps from &lt;= to. Closing the from-picker on a later date pushes the to-date forward to
    ''' match.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closing the to-picker on an earlier date pulls the from-date back to match.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears ClientBills, then fills it from the SelectBillAndBillPayments procedure using the
    ''' datefrom/dateto fields, not the pickers. report() must set those fields first.
    ''' </summary>
    Sub fillDT()
        Dim MySqlSelectCom As New MySqlCommand
        Try
            DsReports.ClientBills.Clear()

            If mycon.connect Then
                With MySqlSelectCom
                    .Connection = mycon._cn
                    .CommandText = "SelectBillAndBillPayments"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = MySqlSelectCom
                MySqlDataAdapter1.Fill(DsReports.ClientBills)
            End If
        Catch ex As Exception

        Finally
            ' Connection is set only when connect succeeded, so the Nothing check skips closing in
            ' that case.
            If MySqlSelectCom.Connection IsNot Nothing Then MySqlSelectCom.Connection.Close()
            MySqlSelectCom.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtOpenInvoicesDetails from the period-details procedure with the same two date
    ''' parameters as fillDT.
    ''' </summary>
    Sub fillDTDetails()
        Dim MySqlSelectCom As New MySqlCommand
        Try
            dsInvoice.dtOpenInvoicesDetails.Clear()

            If mycon.connect Then
                With MySqlSelectCom
                    .Connection = mycon._cn
                    .CommandText = "selectClientInvoiceDetailsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = MySqlSelectCom
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtOpenInvoicesDetails)
        Catch ex As Exception

        Finally
            If MySqlSelectCom.Connection IsNot Nothing Then MySqlSelectCom.Connection.Close()
            MySqlSelectCom.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the currency names as a plain query with no parameters.
    ''' </summary>
    Sub currency()
        Dim MySqlSelectCom As New MySqlCommand
        Try
            If mycon.connect Then
                With MySqlSelectCom
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = MySqlSelectCom
            End If
            dsFreight.dtCurrency.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If MySqlSelectCom.Connection IsNot Nothing Then MySqlSelectCom.Connection.Close()
            MySqlSelectCom.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the company details table, which the reports can use alongside the period data.
    ''' </summary>
    Private Sub companydetails()
        Dim MySqlSelectCom As New MySqlCommand
        Try
            If mycon.connect Then
                With MySqlSelectCom
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = MySqlSelectCom
            End If
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If MySqlSelectCom.Connection IsNot Nothing Then MySqlSelectCom.Connection.Close()
            MySqlSelectCom.Dispose()
        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        report()
    End Sub
    ''' <summary>
    ''' Full reload pipeline. The order matters: the fields are set first because fillDT and
    ''' fillDTDetails read them, and each loader replaces the adapter's SelectCommand before it
    ''' fills.
    ''' </summary>
    Private Sub report()
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        DsReports.ClientBills.Clear()
        dsInvoice.dtDates.Clear()
        currency()
        companydetails()
        Dates()
        fillDT()
        fillDTDetails()
        ' Both viewers are refreshed only after every table is loaded, so they render the new
        ' range.
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub

    ''' <summary>
    ''' The viewer's own refresh also reruns the full reload, so the data follows the current picker
    ''' range.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged

    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
