' Builds a petty cash report for a chosen date range by filling three tables of dsReports (company
' details, account transactions and the selected dates) and then refreshing ReportViewer1. The
' date combo box sets both pickers to a preset range and clicks btnReport, while the CloseUp
' handlers stop the from date passing the to date. The query methods share MySqlDataAdapter1 and
' each installs its own SelectCommand just before its Fill. The rbTransactions radio button
' chooses between the detailed and the summary stored procedure.
Imports MySql.Data.MySqlClient

Public Class UIPettyCashTransactions
    Dim mycon As New LansaVex.conn
    Dim bnkid As Integer
    Dim AccItemID As Integer

    Private Sub UIPettyCashTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Clears dtBankTransactions before connecting, so a failed connection leaves the table empty
    ''' instead of showing the previous run. Both stored procedures take the same three parameters,
    ''' and .Date strips the time of day from each picker value.
    ''' </summary>
    Public Sub loadstatement()
        Dim cmd As New MySqlCommand
        Try
            Me.dsReports.dtBankTransactions.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    If rbTransactions.Checked Then
                        .CommandText = "selectPettycashAccountTransactions"
                    Else
                        .CommandText = "selectPettycashAccountTransactionsSummary"
                    End If
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccItemID", 2) 'Petty Cash account
                End With
                ' This replaces any command companydetails left on the shared adapter, so the Fill
                ' below runs this query.
                MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtBankTransactions)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The connection is set only after mycon.connect returns True, so the check covers the
            ' case where no connection was made. Closing happens here whether or not Fill threw.
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Reads every row of the companydetails table into dtCompanyDetails. Unlike loadstatement, the
    ''' table is cleared only after a successful connect, so a failed connect keeps the earlier
    ''' rows.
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
                MySqlDataAdapter1.SelectCommand = cmd
                Me.dsReports.dtCompanyDetails.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Writes a single row holding the two picker dates as strings, giving the report the range
    ''' that was queried. Any exception here is swallowed without a message.
    ''' </summary>
    Sub Dates()
        Try
            ' Clearing first keeps dtDates at one row however often the report is rerun.
            Me.dsReports.dtDates.Clear()
            Dim column As DataColumn = dsReports.Tables("dtDates").Columns(0)
            Dim row As DataRow = dsReports.Tables("dtDates").NewRow()
            row.Item("datefrom") = dtpfrom.Value.Date.ToString
            row.Item("dateto") = dtpto.Value.Date.ToString
            Me.dsReports.dtDates.Rows.Add(row)


        Catch ex As Exception

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Each branch sets both pickers and then calls btnReport.PerformClick, which runs report
    ''' through btnReport_Click. Text that matches no branch changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted


        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            Dim firstday As Date
            Dim lastday As Date
            Dim days As Integer
            ' DaysInMonth gives the last day, for example 29 for February in a leap year, so
            ' lastday is always a valid date.
            days = Date.DaysInMonth(Now.Year, Now.Month)

            firstday = New Date(Now.Year, Now.Month, 1)

            lastday = New Date(Now.Year, Now.Month, days)

            dtpfrom.Value = firstday
            dtpto.Value = lastday
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            Dim firstday As Date
            Dim lastday As Date
            Dim days As Integer
            days = Date.DaysInMonth(Now.Year, Now.Month)

            firstday = New Date(Now.Year, Now.Month, 1)

            lastday = Date.Today

            dtpfrom.Value = firstday
            dtpto.Value = lastday
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            Dim firstday As Date
            Dim efrom As New TimeSpan(1)

            Dim yday As Date
            yday = Now.Date
            firstday = yday.Subtract(efrom)

            dtpfrom.Value = firstday
            dtpto.Value = firstday
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            Dim firstday As Date
            Dim lastday As Date
            Dim days As Integer
            Dim lastmonth As Integer
            Dim lastmyear As Integer

            ' In January, Now.Month - 1 is 0, so the range wraps to December 1 through 31 of the
            ' previous year.
            lastmonth = Now.Month - 1
            If lastmonth = 0 Then
                lastmonth = 12
                lastmyear = Now.Year - 1
            Else
                lastmyear = Now.Year
            End If

            firstday = New Date(lastmyear, lastmonth, 1)
            days = Date.DaysInMonth(lastmyear, lastmonth)

            lastday = New Date(lastmyear, lastmonth, days)

            dtpfrom.Value = firstday
            dtpto.Value = lastday
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            Dim firstday As Date
            Dim lastday As Date
            firstday = New Date(Now.Year, 1, 1)
            lastday = New Date(Now.Year, 12, 31)

            dtpfrom.Value = firstday
            dtpto.Value = lastday
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            Dim firstday As Date
            Dim lastday As Date
            firstday = New Date(Now.Year - 1, 1, 1)
            lastday = New Date(Now.Year - 1, 12, 31)

            dtpfrom.Value = firstday
            dtpto.Value = lastday
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            Dim firstday As Date
            Dim lastday As Date
            firstday = New Date(Now.Year, 1, 1)
            lastday = Date.Today

            dtpfrom.Value = firstday
            dtpto.Value = lastday
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            Dim firstday As Date
            Dim lastday As Date
            firstday = New Date(Now.Year - 1, 1, 1)
            ' The range runs from January 1 of last year to the same day one year back. AddYears
            ' turns February 29 into February 28 when last year has no leap day.
            lastday = Date.Today.AddYears(-1)

            dtpfrom.Value = firstday
            dtpto.Value = lastday
            btnReport.PerformClick()
        End If


    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Closing the from picker on a date after the to date moves the to date up to match.
            ' The comparison includes any time part of Value.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' Closing the to picker does the mirror move, pulling the from date back to match.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The three tables are filled before RefreshReport so the viewer reads the current data.
    ''' </summary>
    Private Sub report()
        companydetails()
        loadstatement()
        Dates()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        report()
    End Sub

    ''' <summary>
    ''' A refresh from the viewer's own toolbar reruns all three queries with the current picker
    ''' values.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub
End Class
