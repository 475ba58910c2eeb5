' Shows a summary report for a chosen date range. The range comes from two date pickers, and the
' tables behind the report are filled from MySQL. Loading the form, clicking the refresh button
' and the viewer's own refresh event all run the same sequence: copy the picker dates into the
' fields, clear the tables, load currencies and company details, write the range row, then run the
' summary procedure. The preset combo only sets the pickers and clicks refresh, so every reload
' goes through that sequence. Every Catch block is empty, so a failing step is silent and its
' table stays empty or keeps its earlier rows.
Imports MySql.Data.MySqlClient

Public Class UIPeriodicTransactions
    ''' <summary>
    ''' Shared connection helper. Each query method uses _cn only after connect returns True, and
    ''' closes that connection in its Finally block.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Date-only range handed to the stored procedure. It is copied from the pickers each time
    ''' before fillDT runs, because fillDT reads these fields and not the pickers.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date

    Private Sub UIPeriodicTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Load clears dtOpenInvoices, while the two refresh handlers clear dtTotalSalesbyCustomer
        ' instead. Load also never calls RefreshReport.
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        dsInvoice.dtOpenInvoices.Clear()
        dsInvoice.dtDates.Clear()
        dsInvoice.dtTransactions.Clear()
        currency()
        companydetails()
        Dates()
        fillDT()

    End Sub
    ''' <summary>
    ''' Calls the summary procedure with the two dates as inputs and nine decimal outputs, then
    ''' turns the outputs into exactly one row of dtTransactions. If connect returns False or the
    ''' call throws, no row is added and the report has no totals.
    ''' </summary>
    Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "PeriodicPaymentSummary"
                    .CommandType = CommandType.StoredProcedure
                    ' These names must match the procedure's parameters exactly. The dates carry
                    ' no time part because they were taken from .Date.
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.Add("invoiceamount", MySqlDbType.Decimal)
                    .Parameters("invoiceamount").Direction = ParameterDirection.Output
                    .Parameters.Add("cashreceived", MySqlDbType.Decimal)
                    .Parameters("cashreceived").Direction = ParameterDirection.Output
                    .Parameters.Add("chequereceived", MySqlDbType.Decimal)
                    .Parameters("chequereceived").Direction = ParameterDirection.Output
                    .Parameters.Add("depositreceived", MySqlDbType.Decimal)
                    .Parameters("depositreceived").Direction = ParameterDirection.Output
                    .Parameters.Add("expensescashpaid", MySqlDbType.Decimal)
                    .Parameters("expensescashpaid").Direction = ParameterDirection.Output
                    .Parameters.Add("expenseschequepaid", MySqlDbType.Decimal)
                    .Parameters("expenseschequepaid").Direction = ParameterDirection.Output
                    .Parameters.Add("shipmentpettycash", MySqlDbType.Decimal)
                    .Parameters("shipmentpettycash").Direction = ParameterDirection.Output
                    .Parameters.Add("noneshipmentpettycash", MySqlDbType.Decimal)
                    .Parameters("noneshipmentpettycash").Direction = ParameterDirection.Output
                    .Parameters.Add("forwarderdeposit", MySqlDbType.Decimal)
                    .Parameters("forwarderdeposit").Direction = ParameterDirection.Output

                    ' Output parameter values are filled in only once the procedure has run, so
                    ' the reads below must come after this call.
                    .ExecuteNonQuery()
                    Dim dr As DataRow = dsInvoice.Tables("dtTransactions").NewRow
                    ' An output of DBNull, such as a total over no rows, is stored as 0.0, so the
                    ' report shows zero instead of a blank.
                    dr("cashreceived") = IIf(.Parameters("cashreceived").Value Is DBNull.Value, 0.0, .Parameters("cashreceived").Value)
                    dr("chequereceived") = IIf(.Parameters("chequereceived").Value Is DBNull.Value, 0.0, .Parameters("chequereceived").Value)
                    dr("invoiceamount") = IIf(.Parameters("invoiceamount").Value Is DBNull.Value, 0.0, .Parameters("invoiceamount").Value)
                    dr("depositreceived") = IIf(.Parameters("depositreceived").Value Is DBNull.Value, 0.0, .Parameters("depositreceived").Value)
                    dr("shipmentpettycash") = IIf(.Parameters("shipmentpettycash").Value Is DBNull.Value, 0.0, .Parameters("shipmentpettycash").Value)
                    dr("noneshipmentpettycash") = IIf(.Parameters("noneshipmentpettycash").Value Is DBNull.Value, 0.0, .Parameters("noneshipmentpettycash").Value)
                    dr("expensescashpaid") = IIf(.Parameters("expensescashpaid").Value Is DBNull.Value, 0.0, .Parameters("expensescashpaid").Value)
                    dr("expenseschequepaid") = IIf(.Parameters("expenseschequepaid").Value Is DBNull.Value, 0.0, .Parameters("expenseschequepaid").Value)
                    dr("forwarderdeposit") = IIf(.Parameters("forwarderdeposit").Value Is DBNull.Value, 0.0, .Parameters("forwarderdeposit").Value)
                    ' dtTransactions was cleared by the caller, so after each reload the table
                    ' holds a single totals row.
                    dsInvoice.dtTransactions.Rows.Add(dr)
                End With

            End If
        Catch ex As Exception

        Finally
            ' The Nothing check covers the case where connect returned False and the Connection
            ' property was never set. The close also runs after an exception that the empty Catch
            ' swallowed.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads currency names into dtCurrency. It shares MySqlDataAdapter1 with companydetails and
    ''' replaces the adapter's SelectCommand before filling, so these two methods must run one after
    ''' the other, not at the same time.
    ''' </summary>
    Sub currency()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Fill opens and closes the connection on its own if needed. The Finally block below
            ' then closes it again and disposes the command.
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes one dtDates row holding the picker dates, with the time stripped, so the report can
    ''' show the range. These match datefrom and dateto because the callers set both from the same
    ''' pickers just before.
    ''' </summary>
    Sub Dates()
        Try

            Dim dc As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim dr As DataRow = dsInvoice.Tables("dtDates").NewRow
            dr("datefrom") = dtpfrom.Value.Date
            dr("dateto") = dtpto.Value.Date
            dsInvoice.dtDates.Rows.Add(dr)
        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Fills dtCompanyDetails with every company row. The table is cleared first, so repeated
    ''' refreshes do not add the rows again.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Turns a preset name into a from/to range on the pickers, then clicks refresh so the report
    ''' reloads with it. Text that matches no preset changes nothing and triggers no reload.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim intLastMonth As Integer
            Dim intLastMonthDaysInMonth As Integer
            Dim intStartDayOfThisMonth As Integer

            Dim StartDateThisMonth As Date
            Dim EndDateThisMonth As Date

            Dim StartDateLastMonth As Date
            Dim EndDateLastMonth As Date

            Dim StartDateThisYear As Date
            Dim EndDateThisYear As Date

            If Me.cboDate.Text = "Today" Then
                Me.dtpfrom.Value = Now.Date
                Me.dtpto.Value = Now.Date

                btnRefresh.PerformClick()

            ElseIf Me.cboDate.Text = "This month" Then
                intStartDayOfThisMonth = 1
                ' The end day is the current month's length. For example, February in a leap year
                ' gives 29, so the range runs from the 1st to the 29th.
                intLastMonthDaysInMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
                StartDateThisMonth = New Date(Now.Year, Now.Month, intStartDayOfThisMonth)
                EndDateThisMonth = New Date(Now.Year, Now.Month, intLastMonthDaysInMonth)
                Me.dtpfrom.Value = StartDateThisMonth
                Me.dtpto.Value = EndDateThisMonth

                btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "This month to date" Then
                intStartDayOfThisMonth = 1
                intLastMonthDaysInMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
                StartDateThisMonth = New Date(Now.Year, Now.Month, intStartDayOfThisMonth)
                EndDateThisMonth = System.DateTime.Today
                Me.dtpfrom.Value = StartDateThisMonth
                Me.dtpto.Value = EndDateThisMonth

                btnRefresh.PerformClick()

            ElseIf Me.cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, not one day. Subtracting it from today's midnight gives
                ' 23:59:59.9999999 of the previous day. The picker shows that date, and btnRefresh
                ' later applies .Date, which cuts it back to yesterday's midnight.
                Dim tsYesterday = New System.TimeSpan(1)
                Dim dYesterday As DateTime

                dYesterday = Now.Date.Subtract(tsYesterday)

                Me.dtpfrom.Value = dYesterday
                Me.dtpto.Value = dYesterday

                btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "Last month" Then
                intStartDayOfThisMonth = 1
                ' In January this gives month 0. The branch below turns that into December of the
                ' previous year, so the range becomes 1 to 31 December.
                intLastMonth = Now.Month - 1
                Dim intYear As Integer
                If intLastMonth = 0 Then
                    intLastMonth = 12
                    intYear = Now.Year - 1
                Else
                    intYear = Now.Year
                End If
                StartDateLastMonth = New Date(intYear, intLastMonth, intStartDayOfThisMonth)
                intLastMonthDaysInMonth = DateTime.DaysInMonth(intYear, intLastMonth)
                EndDateLastMonth = New Date(intYear, intLastMonth, intLastMonthDaysInMonth)
                Me.dtpfrom.Value = StartDateLastMonth
                Me.dtpto.Value = EndDateLastMonth

                btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "This year" Then
                StartDateThisYear = New Date(Now.Year, 1, 1)
                EndDateThisYear = New Date(Now.Year, 12, 31)
                Me.dtpfrom.Value = StartDateThisYear
                Me.dtpto.Value = EndDateThisYear

                btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "Last year" Then
                StartDateThisYear = New Date(Now.Year - 1, 1, 1)
                EndDateThisYear = New Date(Now.Year - 1, 12, 31)
                Me.dtpfrom.Value = StartDateThisYear
                Me.dtpto.Value = EndDateThisYear

                btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "This year to date" Then
                StartDateThisYear = New Date(Now.Year, 1, 1)
                EndDateThisYear = Date.Today
                Me.dtpfrom.Value = StartDateThisYear
                Me.dtpto.Value = EndDateThisYear

                btnRefresh.PerformClick()
            ElseIf Me.cboDate.Text = "Last year to date" Then
                StartDateThisYear = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) on 29 February gives 28 February of the year before, so the end
                ' date stays valid.
                EndDateThisYear = Date.Today.AddYears(-1)
                Me.dtpfrom.Value = StartDateThisYear
                Me.dtpto.Value = EndDateThisYear

                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the full reload and then redraws the viewer. The wait cursor stays up only while this
    ''' handler runs.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Cursor.Current = Cursors.WaitCursor
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        dsInvoice.dtTotalSalesbyCustomer.Clear()
        dsInvoice.dtDates.Clear()
        dsInvoice.dtTransactions.Clear()
        currency()
        companydetails()
        Dates()
        fillDT()
        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Keeps the range ordered when the From picker closes. If From moved past To, To is pulled up
    ''' to the same value.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            If Me.dtpto.Value < Me.dtpfrom.Value Then
                Me.dtpto.Value = Me.dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The mirror rule for the To picker: if To moved before From, From is pulled back to match it.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If Me.dtpto.Value < Me.dtpfrom.Value Then
                Me.dtpfrom.Value = Me.dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the same reload as btnRefresh when the viewer's own refresh is used, so the tables
    ''' reflect the current picker dates and not the ones from the last load.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        Cursor.Current = Cursors.WaitCursor

        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        dsInvoice.dtTotalSalesbyCustomer.Clear()
        dsInvoice.dtDates.Clear()
        dsInvoice.dtTransactions.Clear()
        currency()
        companydetails()
        Dates()
        fillDT()
        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default

    End Sub
End Class
