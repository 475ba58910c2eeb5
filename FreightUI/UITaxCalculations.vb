' Shows a tax calculation report in a ReportViewer for a chosen date range, loading its data sets
' from MySQL. Each load path (form Load, the Refresh button and the viewer's own refresh) works
' the same way. It copies the two date pickers into datefrom and dateto, clears dtDates, fills
' currency, company details, the date row and three stored-procedure results in a fixed order,
' then refreshes the viewer. The fill methods share one connection wrapper and one data adapter,
' each setting the adapter's SelectCommand just before filling, so they run one after another. The
' preset-range combo and the pickers' close-up handlers only move the pickers; the presets then
' click Refresh to reload.
Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.Data.OleDb
Imports FreightUI.UIAddVoyage
Imports Stimulsoft.Controls
Imports Stimulsoft.Report
Imports Microsoft.Reporting.WinForms

Public Class UITaxCalculations
    ''' <summary>
    ''' Connection wrapper used by every fill method; connect must return True before its _cn is
    ''' attached to a command, and each method closes that connection in its Finally block.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Start and end of the report range with the time part removed; every load path sets them from
    ''' the pickers first, and they go to the three stored procedures as pdatefrom and pdateto.
    ''' </summary>
    Private datefrom As Date
    Private dateto As Date

    ''' <summary>
    ''' Only refreshes the viewer; the data is loaded by UIOpenInvoices_Load, which handles the same
    ''' Load event.
    ''' </summary>
    Private Sub UITaxCalculations_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()
    End Sub

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    Sub New(fromdate As Date, todate As Date)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        datefrom = fromdate.Date
        ' Both Load handlers take the range from the pickers, so the pickers are set to these
        ' two values as well.
        dateto = todate.Date
        dtpfrom.Value = datefrom
        dtpto.Value = dateto

    End Sub

    ''' <summary>
    ''' The range fields must be set before the three stored-procedure fills read them, and dtDates
    ''' is cleared here because Dates adds a row without removing earlier ones.
    ''' </summary>
    Private Sub UIOpenInvoices_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        Me.dsOtherExpenses.dtTaxes.Clear()
        Me.dsInvoice.dtDates.Clear()

        Call currency()
        Call companydetails()
        Call Dates()
        Call fillDT()
        Call fillDTaxable()
        Call fillDTIncome()


        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Reloads dtTaxes from the taxCalculations procedure for the current range. Exceptions are
    ''' swallowed, so a failed query leaves the table empty because it was cleared first; the
    ''' connection is closed in Finally only when it was attached.
    ''' </summary>
    Sub fillDT()
        Dim mycmd As New MySqlCommand
        Try
            Me.dsOtherExpenses.dtTaxes.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "taxCalculations"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                ' MySqlDataAdapter1 is shared by all fill methods, so its SelectCommand is
                ' replaced on each call and the calls must not overlap.
                MySqlDataAdapter1.SelectCommand = mycmd
            End If

            MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtTaxes)
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as fillDT, filling dtTaxable from taxableIncomeCalculations with the same two
    ''' range parameters.
    ''' </summary>
    Sub fillDTaxable()
        Dim mycmd As New MySqlCommand
        Try
            Me.dsOtherExpenses.dtTaxable.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "taxableIncomeCalculations"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If

            MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtTaxable)
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Same pattern again, filling dtIncome from totalIncomeCalculations.
    ''' </summary>
    Sub fillDTIncome()
        Dim mycmd As New MySqlCommand
        Try
            Me.dsOtherExpenses.dtIncome.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "totalIncomeCalculations"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If

            MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtIncome)
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Loads currency names into dtCurrency with plain SQL and no parameters, so the result does
    ''' not depend on the range.
    ''' </summary>
    Sub currency()
        Dim mycmd As New MySqlCommand
        Try
            Me.dsFreight.dtCurrency.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If

            MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Reads the pickers directly rather than the datefrom and dateto fields. Callers clear dtDates
    ''' first, otherwise each call adds another row; on any error the exception is swallowed and no
    ''' row is added.
    ''' </summary>
    Sub Dates()
        Try
            Dim column1 As DataColumn
            Dim myrow As DataRow


            column1 = dsInvoice.Tables("dtDates").Columns(0)
            myrow = dsInvoice.Tables("dtDates").NewRow

            myrow("datefrom") = dtpfrom.Value.Date
            myrow("dateto") = dtpto.Value.Date

            dsInvoice.dtDates.Rows.Add(myrow)

        Catch ex As Exception

        Finally


        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other fill methods, dtCompanyDetails is cleared after the connection attempt,
    ''' just before Fill; every column of the table is selected.
    ''' </summary>
    Private Sub companydetails()
        Dim mycmd As New MySqlCommand
        Try

            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If

            Me.dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)

        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Maps the chosen preset text to a from/to pair on the pickers, then clicks Refresh so the
    ''' report reloads. Text matching no preset changes nothing, and exceptions are swallowed.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            Dim nowdate As DateTime
            Dim incryear As Integer
            Dim incrmonth As Integer
            Dim todate As DateTime
            Dim lastdate As DateTime
            Dim fromdate As DateTime
            Dim days As Integer
            ' The Long constructor counts ticks, so this span is one tick (100 nanoseconds), not
            ' one day.
            Dim oneday As TimeSpan = New TimeSpan(1)


            If cboDate.Text = "Today" Then

                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date

                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This month" Then
                incrmonth = 1
                ' Last day of the current month, e.g. 30 when the month is April, so the range
                ' covers the whole month even past today.
                days = Date.DaysInMonth(Now.Year, Now.Month)
                fromdate = New DateTime(Now.Year, Now.Month, 1)
                todate = New DateTime(Now.Year, Now.Month, days)


                dtpfrom.Value = fromdate
                dtpto.Value = todate


                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                incrmonth = 1
                days = Date.DaysInMonth(Now.Year, Now.Month)
                fromdate = New DateTime(Now.Year, Now.Month, 1)
                todate = DateTime.Today


                dtpfrom.Value = fromdate
                dtpto.Value = todate


                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then

                ' Today's midnight minus one tick is 23:59:59.9999999 on the previous day;
                ' btnRefresh keeps only the date part, so the range is yesterday alone.
                lastdate = Now.Date.Subtract(oneday)

                dtpfrom.Value = lastdate
                dtpto.Value = lastdate


                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                incrmonth = 1
                ' AddMonths(-1) handles the year turn: in January it yields month 12, and incryear
                ' below drops by one.
                incrmonth = Now.AddMonths(-1).Month
                incryear = Now.AddMonths(-1).Year
                fromdate = New DateTime(incryear, incrmonth, 1)
                ' DaysInMonth gives the last day of that month, e.g. 29 for February in a leap
                ' year.
                days = Date.DaysInMonth(incryear, incrmonth)
                todate = New DateTime(incryear, incrmonth, days)


                dtpfrom.Value = fromdate
                dtpto.Value = todate


                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                fromdate = New DateTime(Now.Year, 1, 1)
                todate = New DateTime(Now.Year, 12, 31)

                dtpfrom.Value = fromdate
                dtpto.Value = todate

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                fromdate = New DateTime(Now.Year - 1, 1, 1)
                todate = New DateTime(Now.Year - 1, 12, 31)

                dtpfrom.Value = fromdate
                dtpto.Value = todate

                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                fromdate = New DateTime(Now.Year, 1, 1)
                todate = DateTime.Today

                dtpfrom.Value = fromdate
                dtpto.Value = todate

                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                fromdate = New DateTime(Now.Year - 1, 1, 1)
                ' Ends on today's calendar date one year back; on 29 February, AddYears(-1) gives
                ' 28 February.
                todate = DateTime.Today.AddYears(-1)

                dtpfrom.Value = fromdate
                dtpto.Value = todate

                btnRefresh.PerformClick()

            End If


        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Reloads every data set from the pickers in the same order as the Load handler and redraws
    ''' the report; the preset combo triggers this through PerformClick. dtTaxes is not cleared
    ''' here, but fillDT clears it itself.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click

        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        Me.dsInvoice.dtTotalSalesbyCustomer.Clear()
        Me.dsInvoice.dtDates.Clear()

        Call currency()
        Call companydetails()
        Call Dates()
        Call fillDT()
        Call fillDTaxable()
        Call fillDTIncome()


        Me.ReportViewer1.RefreshReport()


    End Sub

    ''' <summary>
    ''' Keeps the range ordered: moving the start past the end drags the end forward to match. It
    ''' runs only when the calendar drop-down closes.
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
    ''' Mirror of the start handler: an end set before the start pulls the start back to it.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try


            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs when the viewer raises ReportRefresh, re-reading the pickers and reloading all data
    ''' sets in the same order as btnRefresh_Click.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        Me.dsInvoice.dtTotalSalesbyCustomer.Clear()
        Me.dsInvoice.dtDates.Clear()

        Call currency()
        Call companydetails()
        Call Dates()
        Call fillDT()
        Call fillDTaxable()
        Call fillDTIncome()


        Me.ReportViewer1.RefreshReport()

    End Sub


End Class
