' Builds a date-range report of journal transactions and shows it in a report viewer. Loading the
' form, clicking the report button and the viewer's own refresh all run report. That fills the
' company details, then the transactions for the picker dates, then a single row holding those
' dates, and only then refreshes the viewer. Each preset chosen in the combo box sets both date
' pickers and clicks the report button. Closing either picker keeps the start date no later than
' the end date. Both fill methods share the mycon helper and MySqlDataAdapter1.
Imports System.ComponentModel
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UICashTrans

    ''' <summary>
    ''' Shared connection helper. Both fill methods call connect on it, use its _cn connection and
    ''' close that connection in their Finally blocks.
    ''' </summary>
    Dim mycon As New conn

    Private Sub UICashTrans_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboDate.Text = "This Year"
        ' Runs the report directly so the viewer has data on first display.
        report()
    End Sub

    Sub loadstatement()
        Dim mycommand As New MySqlCommand

        Try
            ' Cleared before connecting, so a failed connect leaves the table empty instead of
            ' showing rows from the previous range.
            dsReports.dtBankTransactions.Clear()
            If mycon.connect Then

                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "selectJournalTransactions"
                    .CommandType = CommandType.StoredProcedure

                    ' .Date drops the time of day, so a picker set to 15:30 on a day passes
                    ' midnight of that day.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)

                End With

                ' The adapter is shared with companydetails, so its SelectCommand has to be
                ' replaced right before each Fill.
                MySqlDataAdapter1.SelectCommand = mycommand
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtBankTransactions)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The command only has a connection when connect succeeded, so this closes the shared
            ' connection only in that case.
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub

    Private Sub companydetails()

        Dim mycommand As New MySqlCommand

        Try
            If mycon.connect Then

                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With

                MySqlDataAdapter1.SelectCommand = mycommand
            End If
            ' The clear runs even when connect fails. The Fill below is guarded because the
            ' command gets a connection only inside the connect branch.
            Me.dsReports.dtCompanyDetails.Clear()
            If mycommand.Connection IsNot Nothing Then Me.MySqlDataAdapter1.Fill(Me.dsReports.dtCompanyDetails)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub

    Sub Dates()
        Try
            ' Clearing keeps the table at exactly one row, which holds the from and to dates as
            ' text for the report.
            dsReports.dtDates.Clear()
            Dim datefromCol As DataColumn
            datefromCol = Me.dsReports.Tables("dtDates").Columns(0)
            Dim myrow As DataRow
            myrow = Me.dsReports.Tables("dtDates").NewRow()
            myrow("datefrom") = dtpfrom.Value.Date.ToString
            myrow("dateto") = dtpto.Value.Date.ToString
            Me.dsReports.dtDates.Rows.Add(myrow)
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Handles both combo events. Text that matches no branch changes nothing, and every match ends
    ''' by clicking btnReport to reload.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted, cboDate.SelectedIndexChanged
        Dim Month As Integer
        Dim DaysCount As Integer
        Dim Datev As Date
        Dim Datecc As Date
        Dim today As Date
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
            Exit Sub
        ElseIf cboDate.Text = "This month" Then
            Month = 1
            ' For a 30-day month such as April this gives 30, so the range runs from April 1 to
            ' April 30.
            DaysCount = Date.DaysInMonth(Now.Year, Now.Month)
            Datev = New DateTime(Now.Year, Now.Month, 1)
            Datecc = New DateTime(Now.Year, Now.Month, DaysCount)
            dtpfrom.Value = Datev
            dtpto.Value = Datecc
            btnReport.PerformClick()
            Exit Sub
        ElseIf cboDate.Text = "This month to date" Then
            Month = 1
            DaysCount = Date.DaysInMonth(Now.Year, Now.Month)
            Datev = New DateTime(Now.Year, Now.Month, 1)
            today = Date.Today
            dtpfrom.Value = Datev
            dtpto.Value = today
            btnReport.PerformClick()
            Exit Sub
        ElseIf cboDate.Text = "Yesterday" Then
            Dim dayDiff As New TimeSpan(1)
            Datev = Now.Date.Subtract(dayDiff)
            dtpfrom.Value = Datev
            dtpto.Value = Datev
            btnReport.PerformClick()
            Exit Sub
        ElseIf cboDate.Text = "Last month" Then
            Month = 1
            Month = Now.Month - 1
            Dim Year As Integer
            ' In January the month becomes 0, so it wraps to December of the previous year, giving
            ' December 1 to 31.
            If Month = 0 Then
                Month = 12
                Year = Now.Year - 1
            Else
                Year = Now.Year
            End If
            Datev = New DateTime(Year, Month, 1)
            DaysCount = Date.DaysInMonth(Year, Month)
            Datecc = New DateTime(Year, Month, DaysCount)
            dtpfrom.Value = Datev
            dtpto.Value = Datecc
            btnReport.PerformClick()
            Exit Sub
        ElseIf cboDate.Text = "This year" Then
            Datev = New DateTime(Now.Year, 1, 1)
            Datecc = New DateTime(Now.Year, 12, 31)
            dtpfrom.Value = Datev
            dtpto.Value = Datecc
            btnReport.PerformClick()
            Exit Sub
        ElseIf cboDate.Text = "Last year" Then
            Datev = New DateTime(Now.Year - 1, 1, 1)
            Datecc = New DateTime(Now.Year - 1, 12, 31)
            dtpfrom.Value = Datev
            dtpto.Value = Datecc
            btnReport.PerformClick()
            Exit Sub
        ElseIf cboDate.Text = "This year to date" Then
            Datev = New DateTime(Now.Year, 1, 1)
            today = Date.Today
            dtpfrom.Value = Datev
            dtpto.Value = today
            btnReport.PerformClick()
            Exit Sub
        ElseIf cboDate.Text = "Last year to date" Then
            Datev = New DateTime(Now.Year - 1, 1, 1)
            ' AddYears(-1) gives the same calendar day one year earlier, so the range covers the
            ' same part of last year. February 29 becomes February 28.
            today = Date.Today.AddYears(-1)
            dtpfrom.Value = Datev
            dtpto.Value = today
            btnReport.PerformClick()
            Exit Sub
        End If
    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            ' If the new start date is later than the end date, the end date is moved up to match
            ' it.
            If DateTime.Compare(dtpto.Value, dtpfrom.Value) < 0 Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' If the new end date is earlier than the start date, the start date is moved back to
            ' match it.
            If DateTime.Compare(dtpto.Value, dtpfrom.Value) < 0 Then
                dtpfrom.Value = dtpto.Value

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The viewer reads the filled tables, so all three fills must finish before RefreshReport.
    ''' </summary>
    Private Sub report()
        companydetails()
        loadstatement()
        Dates()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        report()
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' A refresh started from the viewer reloads the data using the current picker values.
        report()
    End Sub
End Class
