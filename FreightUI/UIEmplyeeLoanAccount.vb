' Builds an employee loan statement report by filling several typed DataSet tables (company
' details, the date range, balance figures, loan lines, loan payments and currency) and then
' refreshing ReportViewer1. The selected employee's id is kept in clid, and the two date pickers
' give the range; the three stored-procedure loads use both. Each load connects through mycon,
' points the shared MySqlDataAdapter1 at a fresh command, and closes and disposes that command in
' Finally. A report is produced when an employee is committed in the combo, when btnReport is
' clicked, or when a date preset is chosen, since each preset sets the pickers and then clicks
' btnReport.
Imports MySql.Data.MySqlClient
Public Class UIEmplyeeLoanAccount
    ''' <summary>
    ''' Shared connection wrapper; each load calls connect and then closes the connection in its
    ''' Finally block, so it is reopened on every load.
    ''' </summary>
    Dim mycon As New LansaVex.conn()
    ''' <summary>
    ''' Employee id from the last committed combo selection; it stays 0 until an employee is chosen
    ''' and is sent as pemployeeid to every stored procedure.
    ''' </summary>
    Dim clid As Integer
    Private Sub UICustomerStatement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim loadst As New loadsticombos
        ' Fills the combo with items that the selection handler later casts to LansaVex.employee.
        loadst.loademployees(cboEmployee)

    End Sub
    ''' <summary>
    ''' Refills dtCompanyDetails; any error is swallowed, so the table may stay empty and the report
    ''' simply shows no company header data.
    ''' </summary>
    Private Sub companydetails()
        Dim mysql As New MySqlCommand
        Try
            If mycon.connect Then
                With mysql
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mysql
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception

        Finally
            ' Connection is only assigned when connect succeeds, so this check avoids touching
            ' Nothing when the connection could not be made.
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try
    End Sub
    Public Sub currency()
        Dim mysql As New MySqlCommand
        Try
            If mycon.connect Then
                With mysql
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mysql
                dsFreight.dtCurrency.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If
        Catch ex As Exception

        Finally
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try
    End Sub
    Public Sub loadLoanstatement()
        Dim mysql As New MySqlCommand
        Try
            ' Clearing before connecting means a failed connection leaves an empty table rather
            ' than the previous employee's loan lines.
            dsPayRollStuff.dtEmployeeStatementLoans.Clear()
            If mycon.connect Then
                With mysql
                    .Connection = mycon._cn
                    .CommandText = "employeeLoanstatement"
                    .CommandType = CommandType.StoredProcedure
                    ' .Date drops the time part, e.g. a picker at 14:30 on the 5th is sent as
                    ' midnight on the 5th.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pemployeeid", clid)
                End With
                MySqlDataAdapter1.SelectCommand = mysql
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtEmployeeStatementLoans)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Loan statement")
        Finally
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try
    End Sub
    Public Sub loadLoanPaymentstatement()
        Dim mysql As New MySqlCommand
        Try
            dsPayRollStuff.dtEmployeeStatementLoansPayments.Clear()
            If mycon.connect Then
                With mysql
                    .Connection = mycon._cn
                    .CommandText = "employeeLoanPaymentstatement"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pemployeeid", clid)
                End With
                MySqlDataAdapter1.SelectCommand = mysql
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtEmployeeStatementLoansPayments)
            End If
        Catch ex As Exception

        Finally
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Calls employeeBalance with three inputs and eight decimal outputs, then turns the outputs
    ''' into the single row of dtEmployeeBalance; the parameter names here must match the
    ''' procedure's.
    ''' </summary>
    Public Sub CustomerBalance()
        Dim mysql As New MySqlCommand
        Try
            dsPayRollStuff.dtEmployeeBalance.Clear()
            If mycon.connect Then
                With mysql
                    .Connection = mycon._cn
                    .CommandText = "employeeBalance"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pemployeeid", clid)
                    .Parameters.Add("pBalanceForwardDB", MySqlDbType.Decimal)
                    .Parameters("pBalanceForwardDB").Direction = ParameterDirection.Output
                    .Parameters.Add("pBalanceForwardCR", MySqlDbType.Decimal)
                    .Parameters("pBalanceForwardCR").Direction = ParameterDirection.Output
                    .Parameters.Add("pBalanceAsAtDB", MySqlDbType.Decimal)
                    .Parameters("pBalanceAsAtDB").Direction = ParameterDirection.Output
                    .Parameters.Add("pBalanceAsAtCR", MySqlDbType.Decimal)
                    .Parameters("pBalanceAsAtCR").Direction = ParameterDirection.Output


                    .Parameters.Add("totalamountdue", MySqlDbType.Decimal)
                    .Parameters("totalamountdue").Direction = ParameterDirection.Output
                    .Parameters.Add("totalamountpaidtodate", MySqlDbType.Decimal)
                    .Parameters("totalamountpaidtodate").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldebit", MySqlDbType.Decimal)
                    .Parameters("totaldebit").Direction = ParameterDirection.Output
                    .Parameters.Add("totalcredit", MySqlDbType.Decimal)
                    .Parameters("totalcredit").Direction = ParameterDirection.Output

                    ' Output parameter values are only available after the command has run, which
                    ' is why the row is built afterwards.
                    .ExecuteNonQuery()

                    Dim row As DataRow = dsPayRollStuff.Tables("dtEmployeeBalance").NewRow
                    ' A NULL output becomes 0.0 so the report gets a number; e.g. no loan activity
                    ' before the range gives a NULL forward balance, which shows as 0.0.
                    row("BalanceForwardDB") = IIf(.Parameters("pBalanceForwardDB").Value Is DBNull.Value, 0.0, .Parameters("pBalanceForwardDB").Value)
                    row("BalanceForwardCR") = IIf(.Parameters("pBalanceForwardCR").Value Is DBNull.Value, 0.0, .Parameters("pBalanceForwardCR").Value)
                    row("BalanceAsAtDB") = IIf(.Parameters("pBalanceAsAtDB").Value Is DBNull.Value, 0.0, .Parameters("pBalanceAsAtDB").Value)
                    row("BalanceAsAtCR") = IIf(.Parameters("pBalanceAsAtCR").Value Is DBNull.Value, 0.0, .Parameters("pBalanceAsAtCR").Value)
                    row("totalamountdue") = IIf(.Parameters("totalamountdue").Value Is DBNull.Value, 0.0, .Parameters("totalamountdue").Value)
                    row("totalamountpaidtodate") = IIf(.Parameters("totalamountpaidtodate").Value Is DBNull.Value, 0.0, .Parameters("totalamountpaidtodate").Value)
                    row("totaldebit") = IIf(.Parameters("totaldebit").Value Is DBNull.Value, 0.0, .Parameters("totaldebit").Value)
                    row("totalcredit") = IIf(.Parameters("totalcredit").Value Is DBNull.Value, 0.0, .Parameters("totalcredit").Value)
                    ' LastDate takes the start of the range, not the end.
                    row("LastDate") = dtpfrom.Value.Date
                    dsPayRollStuff.dtEmployeeBalance.Rows.Add(row)

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Employee balance")
        Finally
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Replaces dtDates with one row holding the range as strings, formatted with the current
    ''' culture by ToString.
    ''' </summary>
    Sub Dates()
        Try

            Dim idt As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            dsInvoice.dtDates.Clear()
            Dim dscon As DataRow = dsInvoice.Tables("dtDates").NewRow()
            dscon("datefrom") = dtpfrom.Value.Date.ToString
            dscon("dateto") = dtpto.Value.Date.ToString
            dsInvoice.dtDates.Rows.Add(dscon)
        Catch ex As Exception
        Finally

        End Try
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            ' Only the combo text is checked; clid still comes from the last committed selection.
            If cboEmployee.Text = "" Then
                MsgBox("Please select client", MsgBoxStyle.Exclamation, "Client")
                Exit Sub
            End If
            ' Runs all six loads before the viewer is refreshed, so the report is drawn from fully
            ' reloaded tables.
            reportdata()

            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each call fills its own table and none reads another's result, so every table is reloaded on
    ''' each report.
    ''' </summary>
    Private Sub reportdata()
        companydetails()
        Dates()
        CustomerBalance()
        loadLoanstatement()
        loadLoanPaymentstatement()
        currency()
    End Sub

    Private Sub cboClients_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboEmployee.SelectionChangeCommitted
        Try
            Cursor.Current = Cursors.WaitCursor
            ReportViewer1.Clear()

            ' clid must be set before reportdata so the procedures receive the newly chosen
            ' employee.
            clid = CType(cboEmployee.SelectedItem, LansaVex.employee).employeeid
            lblClientnumber.Text = CType(cboEmployee.SelectedItem, LansaVex.employee).employeeid
            pnlNumber.Visible = True
            ' Loads the report immediately using whatever range the pickers currently hold.
            reportdata()

            ReportViewer1.RefreshReport()
            btnReport.Enabled = True
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then clicks btnReport, which repeats the employee check
    ''' and reloads the report; unrecognised text does nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim da As Date
        Dim db As Date
        Dim day As Integer
        Dim month As Integer
        Dim year As Integer

        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            day = 1
            ' Here the variable year holds the day count of the current month, e.g. February 2024
            ' gives 29, so db becomes 29 February.
            year = Date.DaysInMonth(Now.Year, Now.Month)
            da = New Date(Now.Year, Now.Month, 1)
            db = New Date(Now.Year, Now.Month, year)
            dtpfrom.Value = da
            dtpto.Value = db
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            day = 1
            year = Date.DaysInMonth(Now.Year, Now.Month)
            da = New Date(Now.Year, Now.Month, 1)
            db = Date.Today
            dtpfrom.Value = da
            dtpto.Value = db
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick, so da is one tick before today's midnight, which falls on
            ' yesterday's date; the loads use .Date and so see all of yesterday.
            Dim ts As New TimeSpan(1)
            da = Now.Date.Subtract(ts)
            dtpfrom.Value = da
            dtpto.Value = da
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            day = 1
            ' January wraps back to December of the previous year, e.g. in January 2025 the range
            ' becomes 1 to 31 December 2024.
            month = Now.Month - 1
            If month = 0 Then
                month = 12
                year = Now.Year - 1
            Else
                year = Now.Year
            End If
            da = New Date(year, month, 1)
            day = Date.DaysInMonth(year, month)
            db = New Date(year, month, day)
            dtpfrom.Value = da
            dtpto.Value = db
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            da = New Date(Now.Year, 1, 1)
            db = New Date(Now.Year, 12, 31)
            dtpfrom.Value = da
            dtpto.Value = db
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            da = New Date(Now.Year - 1, 1, 1)
            db = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = da
            dtpto.Value = db
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            da = New Date(Now.Year, 1, 1)
            db = Date.Today
            dtpfrom.Value = da
            dtpto.Value = db
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            da = New Date(Now.Year - 1, 1, 1)
            ' AddYears(-1) gives the same day one year earlier; 29 February becomes 28 February.
            db = Date.Today.AddYears(-1)
            dtpfrom.Value = da
            dtpto.Value = db
            btnReport.PerformClick()
        End If
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Keeps the range ordered after picking a start date, e.g. from 10th with to 5th moves
            ' to up to the 10th.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' The mirror rule after picking an end date: a start later than the end is pulled back
            ' to the end date.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
