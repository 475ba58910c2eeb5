' Builds a cash account report for a date range chosen with dtpfrom and dtpto. The report method
' fills four data tables in order: company details, a one-row dates table, the cash account
' statement from a stored procedure, and the brought-forward credit and debit balances taken from
' output parameters. It then refreshes ReportViewer1. The cboDate presets set both pickers and
' click btnReport. Each query method opens mycon, borrows the shared MySqlDataAdapter1 and closes
' the connection in its Finally block.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UICashAccount

    ''' <summary>
    ''' Every query method calls connect() and uses _cn as its command's connection, so the Finally
    ''' blocks close the connection again after each call.
    ''' </summary>
    Dim mycon As New conn


    Private Sub UICashAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' All tables are refilled before RefreshReport so the viewer binds to the new rows rather than
    ''' the previous range's data.
    ''' </summary>
    Private Sub report()
        companydetails()
        Dates()
        loadstatement()
        CashAccount()

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try

            If mycon.connect() = True Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text


                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' The table is cleared even when connect() fails, so the report then shows no company
            ' details instead of stale ones.
            Me.dsFreight.dtCompanyDetails.Clear()
            ' Fill only runs when a connection was assigned, which happens only inside the
            ' successful connect() branch.
            If cmd.Connection IsNot Nothing Then Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the statement rows for the picked range. Errors are swallowed, and because the table
    ''' was cleared first, a failure leaves the statement empty.
    ''' </summary>
    Sub loadstatement()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtCashAccount.Clear()
            If mycon.connect() = True Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectcashaccount"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part is passed, so both bounds reach the procedure as midnight
                    ' of the chosen days regardless of the pickers' time.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtCashAccount)
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Builds exactly one row of brought-forward balances from the two output parameters.
    ''' ExecuteNonQuery is used because the results come back only through those parameters.
    ''' </summary>
    Sub CashAccount()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtCashAccountBF.Clear()
            If mycon.connect() = True Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectCashAccountBF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.Add("pBalanceForwardCR", MySqlDbType.Decimal)
                    .Parameters("pBalanceForwardCR").Direction = ParameterDirection.Output
                    .Parameters.Add("pBalanceForwardDR", MySqlDbType.Decimal)
                    .Parameters("pBalanceForwardDR").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()

                    Dim ndr = DAccounting.Tables("dtCashAccountBF").NewRow()

                    ' A DBNull output becomes 0.0, so a range with nothing brought forward still
                    ' yields a numeric zero balance for the report.
                    ndr("BalanceBFCR") = IIf(.Parameters("pBalanceForwardCR").Value Is DBNull.Value, 0.0, .Parameters("pBalanceForwardCR").Value)
                    ndr("BalanceBFDR") = IIf(.Parameters("pBalanceForwardDR").Value Is DBNull.Value, 0.0, .Parameters("pBalanceForwardDR").Value)
                    DAccounting.dtCashAccountBF.Rows.Add(ndr)
                End With
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Writes a single row holding the range as text in the current culture's date format, for
    ''' display on the report.
    ''' </summary>
    Sub Dates()
        Try
            dsInvoice.dtDates.Clear()
            Dim col As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim ndr = dsInvoice.Tables("dtDates").NewRow

            ndr("datefrom") = dtpfrom.Value.Date.ToString
            ndr("dateto") = dtpto.Value.Date.ToString
            dsInvoice.dtDates.Rows.Add(ndr)

        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Each preset fills both pickers and then clicks btnReport, so picking a preset regenerates
    ''' the report at once. Text that matches no branch changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            Dim monthReport As Integer = 1
            Dim days As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim startdate As DateTime = New DateTime(Now.Year, Now.Month, 1)
            Dim enddate As DateTime = New DateTime(Now.Year, Now.Month, days)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            Dim monthReport As Integer = 1
            Dim days As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim startdate As DateTime = New DateTime(Now.Year, Now.Month, 1)
            Dim enddate As DateTime = DateTime.Today
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            ' One tick before midnight lands at the very end of the previous day. The query
            ' methods use Value.Date, so they still ask for yesterday's full date.
            Dim time As New TimeSpan(1L)
            Dim d As DateTime = Now.Date.Subtract(time)
            dtpfrom.Value = d
            dtpto.Value = d
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last month" Then
            Dim monthReport As Integer = 1
            ' In January, 1 - 1 gives 0, which is turned into month 12 of the previous year before
            ' the start and end days are computed.
            Dim MonthNumber As Integer = Now.Month - 1
            Dim YearNumber As Integer
            If MonthNumber = 0 Then
                MonthNumber = 12
                YearNumber = Now.Year - 1
            Else
                YearNumber = Now.Year
            End If
            Dim startdate As DateTime = New DateTime(YearNumber, MonthNumber, 1)
            Dim days As Integer = DateTime.DaysInMonth(YearNumber, MonthNumber)

            Dim enddate As DateTime = New DateTime(YearNumber, MonthNumber, days)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            Dim startdate As DateTime = New DateTime(Now.Year, 1, 1)
            Dim enddate As DateTime = New DateTime(Now.Year, 12, 31)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            Dim startdate As DateTime = New DateTime(Now.Year - 1, 1, 1)
            Dim enddate As DateTime = New DateTime(Now.Year - 1, 12, 31)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year to date" Then
            Dim startdate As DateTime = New DateTime(Now.Year, 1, 1)
            Dim enddate As DateTime = DateTime.Today
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year to date" Then
            Dim startdate As DateTime = New DateTime(Now.Year - 1, 1, 1)
            ' This ends on today's day and month one year back. On a leap day, AddYears gives the
            ' 28th of February.
            Dim enddate As DateTime = DateTime.Today.AddYears(-1)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        End If
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' After picking a from date later than the to date, the to date is moved forward to
            ' match, so the range never inverts.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' After picking a to date earlier than the from date, the from date is pulled back to
            ' match it instead.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        report()
    End Sub

    ''' <summary>
    ''' A refresh requested from the viewer re-queries everything with the current picker values.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub
End Class
