' Builds an income-statement report for a date range picked on the form. The refresh button drives
' everything. It loads currency and company details, writes the chosen range into a one-row dates
' table, then runs one stored procedure per report section, each filling its own typed DataTable,
' and finally refreshes ReportViewer1. Every loader shares MySqlDataAdapter1 and the mycon
' connection helper, swaps in its own SelectCommand and closes the connection in its Finally
' block, so the loaders run strictly one after another. The preset combo box and the two picker
' CloseUp handlers only adjust dtpfrom and dtpto, which every section query reads directly.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIIncomeStatement
    ''' <summary>
    ''' Copies of the picker dates are taken at the start of each refresh, but the section loaders
    ''' pass dtpfrom and dtpto to their procedures themselves rather than reading these fields.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    ''' <summary>
    ''' This connection helper is shared by every loader. Each loader calls connect and builds its
    ''' command only when it returns True, handing the connection exposed here to that command.
    ''' </summary>
    Dim mycon As New conn
    Private Sub UIIncomeStatement_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Replaces the contents of dtDates with a single row holding the picked range with the time of
    ''' day stripped, so the report sees exactly one from/to pair. Any error here is swallowed
    ''' without a message.
    ''' </summary>
    Sub Dates()
        Try
            dsInvoice.dtDates.Clear()
            Dim dcol As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim drow As DataRow = dsInvoice.Tables("dtDates").NewRow
            drow("datefrom") = dtpfrom.Value.Date
            drow("dateto") = dtpto.Value.Date
            dsInvoice.dtDates.Rows.Add(drow)
        Catch ex As Exception

        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the currency names into dtCurrency with a plain text query. The table is cleared
    ''' before connecting, so if connect returns False or the query fails it stays empty and the
    ''' refresh carries on.
    ''' </summary>
    Sub currency()
        Dim cmd As New MySqlCommand
        Try
            dsFreight.dtCurrency.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is only assigned when connect succeeded, so after a failed connect this
            ' skips the close and just disposes the command.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same load pattern as currency, reading every column of companydetails into
    ''' dtCompanyDetails.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            dsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Turns a named preset into a from/to range on the pickers, then clicks Refresh so the report
    ''' rebuilds at once. Text that matches no branch changes nothing, and any exception is
    ''' swallowed. Each preset sets both pickers itself, so the CloseUp ordering checks are not
    ''' involved.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim start As DateTime
            Dim finish As DateTime

            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim rstart As Integer = 1
                ' DaysInMonth gives the last day of the current month, for example 30 for April or
                ' 29 for February in a leap year, and that day becomes the finish date.
                Dim rend As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                start = New DateTime(Now.Year, Now.Month, 1)
                finish = New DateTime(Now.Year, Now.Month, rend)
                dtpfrom.Value = start
                dtpto.Value = finish
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim rstart As Integer = 1
                Dim rend As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                start = New DateTime(Now.Year, Now.Month, 1)
                ' Finish is today, so the range runs from the 1st up to and including the current
                ' date.
                finish = DateTime.Today
                dtpfrom.Value = start
                dtpto.Value = finish
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim aDay As New TimeSpan(1)
                start = Now.Date.Subtract(aDay)
                dtpfrom.Value = start
                dtpto.Value = start
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim rstart As Integer = 1
                Dim rend As Integer
                ' Stepping back from January gives 0, which wraps to December of the previous
                ' year; for example Now.Month = 1 yields m = 12, y = Now.Year - 1 and a finish on
                ' the 31st.
                Dim m As Integer = Now.Month - 1
                Dim y As Integer
                If m = 0 Then
                    m = 12
                    y = Now.Year - 1
                Else
                    y = Now.Year
                End If

                start = New DateTime(y, m, 1)

                ' Because this is computed for the resolved month and year, the wrap above also
                ' gets the right length, for example 28 or 29 days when last month was February.
                rend = DateTime.DaysInMonth(y, m)

                finish = New DateTime(y, m, rend)

                dtpfrom.Value = start
                dtpto.Value = finish
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                ' This covers the full calendar year, including dates after today.
                start = New DateTime(Now.Year, 1, 1)
                finish = New DateTime(Now.Year, 12, 31)
                dtpfrom.Value = start
                dtpto.Value = finish
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                start = New DateTime(Now.Year - 1, 1, 1)
                finish = New DateTime(Now.Year - 1, 12, 31)
                dtpfrom.Value = start
                dtpto.Value = finish
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                start = New DateTime(Now.Year, 1, 1)
                finish = Date.Today
                dtpfrom.Value = start
                dtpto.Value = finish
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                start = New DateTime(Now.Year - 1, 1, 1)
                ' This is the same day one year back. On 29 February, AddYears lands on 28
                ' February when the previous year has no 29th.
                finish = Date.Today.AddYears(-1)
                dtpfrom.Value = start
                dtpto.Value = finish
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs every loader in a fixed order and refreshes the viewer last, so it renders only after
    ''' all tables are filled. Each helper catches its own exceptions, so a failing section shows a
    ''' message box while the rest still load and the default cursor is restored at the end.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        Cursor.Current = Cursors.WaitCursor
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        currency()
        companydetails()
        Dates()
        fillDT()
        fillDTCompanyRefunds()
        fillDTCompExpenses()
        fillDTServiceCharges()
        fillDTWHT()
        fillDTPettyCashExp()
        fillDTDiscount()
        fillSalaryExpenses()
        fillBankCharges()
        fillBankInterest()
        fillDTClientRefunds()
        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
    End Sub

#Region "Bills"
    ''' <summary>
    ''' Runs rptIncomestatementBills with the picked range and fills dtIncomeStatementBills. Every
    ''' loader in this region follows this template and differs only in the procedure name and
    ''' target table.
    ''' </summary>
    Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            ' Clearing before connecting means a failed connect or query leaves the section empty
            ' rather than showing rows from the previous range.
            DAccounting.dtIncomeStatementBills.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementBills"
                    .CommandType = CommandType.StoredProcedure
                    ' The .Date values drop the time of day, so both bounds are passed as
                    ' midnight. The names pdatefrom and pdateto are how the connector binds these
                    ' values to the procedure's parameters.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                ' Because the adapter is shared, its SelectCommand is reassigned on every call,
                ' which is why the loaders must run one at a time.
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtIncomeStatementBills)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Closes the connection handed over by mycon and disposes the command whether Fill
            ' succeeded or threw.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads company expenses for the range into dtIncomeStatementExpenses, using the same clear,
    ''' connect, fill and close steps as fillDT.
    ''' </summary>
    Sub fillDTCompExpenses()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtIncomeStatementExpenses.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementCompanyExp"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtIncomeStatementExpenses)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtSSFExpense from rptIncomestatementSSF for the picked range.
    ''' </summary>
    Sub fillSSFExpenses()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtSSFExpense.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementSSF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtSSFExpense)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs rptIncomestatementSSF, the same procedure as fillSSFExpenses, but fills dtSSF in the
    ''' dsPayRollStuff data set rather than a DAccounting table.
    ''' </summary>
    Sub fillSalaryExpenses()
        Dim cmd As New MySqlCommand
        Try
            dsPayRollStuff.dtSSF.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementSSF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSF)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads income tax rows for the range from rptIncomestatementIncomeTax into
    ''' dtIncomeTaxExpense.
    ''' </summary>
    Sub fillIncomeTax()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtIncomeTaxExpense.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementIncomeTax"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtIncomeTaxExpense)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads bank charge rows for the range from rptIncomestatementBankCharges into dtBankCharges.
    ''' </summary>
    Sub fillBankCharges()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtBankCharges.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementBankCharges"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtBankCharges)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads interest rows for the range from rptIncomestatementInterest into dtInterestIncome.
    ''' </summary>
    Sub fillBankInterest()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtInterestIncome.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementInterest"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtInterestIncome)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads service charge rows for the range into dtIncomeStatementServiceCharges.
    ''' </summary>
    Sub fillDTServiceCharges()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtIncomeStatementServiceCharges.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementServiceCharges"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtIncomeStatementServiceCharges)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads ship charge rows for the range from rptIncomestatementShipCharges into
    ''' dtIncomeStatementShipCharges.
    ''' </summary>
    Sub fillDTShipCharges()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtIncomeStatementShipCharges.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementShipCharges"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtIncomeStatementShipCharges)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads withholding tax rows from rptIncomestatementWithholdingTax into dtIncomeStatementWHT.
    ''' </summary>
    Sub fillDTWHT()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtIncomeStatementWHT.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementWithholdingTax"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtIncomeStatementWHT)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads company refund rows for the range into dtCompanyRefund.
    ''' </summary>
    Sub fillDTCompanyRefunds()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtCompanyRefund.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementCompanyRefunds"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtCompanyRefund)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads client refund rows for the range into dtClientRefund.
    ''' </summary>
    Sub fillDTClientRefunds()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtClientRefund.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementClientRefunds"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtClientRefund)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads petty cash expense rows for the range into dtIncomeStatementPettyCash.
    ''' </summary>
    Sub fillDTPettyCashExp()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtIncomeStatementPettyCash.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementPettyCashExp"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtIncomeStatementPettyCash)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads discount rows for the range into dtDiscount.
    ''' </summary>
    Sub fillDTDiscount()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtDiscount.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptIncomestatementDiscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtDiscount)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Keeps the range ordered when the from calendar closes: a from date after the to date drags
    ''' the to date forward, so from = the 10th with to = the 5th leaves both on the 10th. It runs
    ''' only when the drop-down calendar closes and does not refresh the report.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' This compares the full picker values, including any time of day they hold, while the
            ' loaders send only the .Date parts.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the from check: a to date before the from date pulls the from date back to match it,
    ''' so the picker the user just changed always wins.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
