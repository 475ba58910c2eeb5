' Builds an expenses analysis screen where a preset combo or two date pickers choose a date range.
' Refreshing loads three petty cash tables from MySQL stored procedures and redraws two report
' viewers. report does all of the loading: it writes the range into dsInvoice.dtDates, then fills
' dsPettyCash's description, car number and non-transport tables, passing the pickers' dates as
' pdate1 and pdate2. The refresh button and both viewers' ReportRefresh events all go through
' report, while the combo and picker handlers only adjust the pickers and never load data.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient

Public Class UIExpensesAnalysis
    ''' <summary>
    ''' Used by every fill method; each one calls connect before querying and closes _cn in its
    ''' Finally block.
    ''' </summary>
    Dim mycon As New LansaVex.conn

    ''' <summary>
    ''' Clearing first keeps dtDates at a single row holding the pickers' dates with the time part
    ''' dropped, so repeated refreshes don't stack old ranges.
    ''' </summary>
    Sub Dates()
        dsInvoice.dtDates.Clear()

        Try
            Dim sdate As DataColumn = dsInvoice.Tables("dtDates").Columns(0)

            Dim R1 = dsInvoice.Tables("dtDates").NewRow

            R1("datefrom") = dtpFdatefrom.Value.Date
            R1("dateto") = dtpFdateto.Value.Date
            dsInvoice.dtDates.Rows.Add(R1)
        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Reloads dtExpensesDescription for the chosen range. If connect returns False, the table
    ''' stays cleared and empty with no message; a query error is shown in a message box instead.
    ''' </summary>
    Sub fillDT()
        Dim mycom As New MySqlCommand
        Try
            dsPettyCash.dtExpensesDescription.Clear()
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "rptSelectExpensesDescription"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate1", dtpFdatefrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpFdateto.Value.Date)
                End With
                ' MySqlDataAdapter1 is also used by fillDTCarNums; report runs the two one after
                ' the other, so each simply replaces the SelectCommand before filling.
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(dsPettyCash.dtExpensesDescription)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing here covers both success and failure, so no fill leaves the connection taken
            ' from mycon open between calls.
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Follows the fillDT pattern for dtNonTransportExpenses, using its own adapter,
    ''' MySqlDataAdapter2.
    ''' </summary>
    Sub fillNonTransportDT()
        Dim mycom As New MySqlCommand
        Try
            dsPettyCash.dtNonTransportExpenses.Clear()
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "rptSelectNonTransportExpensesBD"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate1", dtpFdatefrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpFdateto.Value.Date)
                End With
                MySqlDataAdapter2.SelectCommand = mycom
                MySqlDataAdapter2.Fill(dsPettyCash.dtNonTransportExpenses)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Follows the fillDT pattern for dtExpensesCarNumbers, with the same procedure parameters and
    ''' the same close in Finally.
    ''' </summary>
    Sub fillDTCarNums()
        Dim mycom As New MySqlCommand
        Try
            dsPettyCash.dtExpensesCarNumbers.Clear()
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "rptSelectCarNumberPettyExpenses"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate1", dtpFdatefrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpFdateto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(dsPettyCash.dtExpensesCarNumbers)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Dates runs first so the range row is in place, and both RefreshReport calls come last so the
    ''' viewers draw the freshly loaded tables.
    ''' </summary>
    Private Sub report()
        Dates()
        fillDT()
        fillDTCarNums()
        fillNonTransportDT()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub

    ''' <summary>
    ''' Maps each preset label to a from/to pair on the pickers. The match is on exact text, so any
    ''' other label leaves the pickers unchanged, and nothing reloads until report runs.
    ''' </summary>
    Private Sub cboFDates_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboFDates.SelectionChangeCommitted
        Try
            If cboFDates.Text = "Today" Then
                dtpFdatefrom.Value = Now.Date
                dtpFdateto.Value = Now.Date
            ElseIf cboFDates.Text = "This month" Then
                Dim datefrom As New DateTime
                Dim dateto As New DateTime
                Dim numdays As Integer
                Dim mnth As Integer

                mnth = 1
                ' DaysInMonth gives the last day of the month, e.g. 29 for month 2 of a leap year,
                ' which becomes the to date.
                numdays = System.DateTime.DaysInMonth(Now.Year, Now.Month)

                datefrom = New DateTime(Now.Year, Now.Month, 1)

                dateto = New DateTime(Now.Year, Now.Month, numdays)
                dtpFdatefrom.Value = datefrom
                dtpFdateto.Value = dateto
            ElseIf cboFDates.Text = "This month to date" Then
                Dim datefrom As New DateTime
                Dim dateto As New DateTime
                Dim numdays As Integer
                Dim mnth As Integer

                mnth = 1
                numdays = System.DateTime.DaysInMonth(Now.Year, Now.Month)

                datefrom = New DateTime(Now.Year, Now.Month, 1)

                dateto = Date.Today

                dtpFdatefrom.Value = datefrom
                dtpFdateto.Value = dateto

            ElseIf cboFDates.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so subtracting it from today's midnight gives the last
                ' instant of yesterday; Dates and the fills read Value.Date, which turns that back
                ' into yesterday's date.
                Dim d As New TimeSpan(1)
                Dim date1 As Date = Now.Date()
                Dim dateto As Date = date1.Subtract(d)

                dtpFdatefrom.Value = dateto
                dtpFdateto.Value = dateto
            ElseIf cboFDates.Text = "Last month" Then
                Dim datefrom As New DateTime
                Dim dateto As New DateTime
                Dim numdays As Integer
                Dim mnth As Integer
                Dim yr As Integer
                mnth = 1
                mnth = Now.Month - 1
                ' In month 1, mnth becomes 0, which wraps to month 12 of the previous year.
                If (mnth = 0) Then
                    mnth = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If

                datefrom = New DateTime(yr, mnth, 1)
                numdays = System.DateTime.DaysInMonth(yr, mnth)

                dateto = New DateTime(yr, mnth, numdays)
                dtpFdatefrom.Value = datefrom
                dtpFdateto.Value = dateto
            ElseIf cboFDates.Text = "Next month" Then
                Dim datefrom As New DateTime
                Dim dateto As New DateTime
                Dim numdays As Integer
                Dim mnth As Integer
                Dim yr As Integer
                mnth = 1
                mnth = Now.Month + 1
                ' In month 12, mnth becomes 13, which wraps to month 1 of next year.
                If (mnth > 12) Then
                    mnth = mnth - 12
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If

                datefrom = New DateTime(yr, mnth, 1)
                numdays = System.DateTime.DaysInMonth(yr, mnth)

                dateto = New DateTime(yr, mnth, numdays)
                dtpFdatefrom.Value = datefrom
                dtpFdateto.Value = dateto
            ElseIf cboFDates.Text = "Next two months" Then
                Dim datefrom As New DateTime
                Dim dateto As New DateTime
                Dim numdays As Integer
                Dim mnth As Integer
                Dim yr As Integer

                mnth = 1
                mnth = Now.Month + 2
                ' In month 11, mnth is 13, which wraps to month 1 of next year, so the range ends
                ' on the 31st of that month.
                If (mnth > 12) Then
                    mnth = mnth - 12
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If
                ' The start is the first of next month regardless of the wrap above, e.g. month 12
                ' when the current month is 11, so the range covers two whole months.
                datefrom = New DateTime(Now.Year, Now.Month, 1).AddMonths(1)
                numdays = System.DateTime.DaysInMonth(yr, mnth)

                dateto = New DateTime(yr, mnth, numdays)
                dtpFdatefrom.Value = datefrom
                dtpFdateto.Value = dateto

            ElseIf cboFDates.Text = "This year" Then
                Dim datefrom As New DateTime
                Dim dateto As New DateTime
                datefrom = New DateTime(Now.Year, 1, 1)

                dateto = New DateTime(Now.Year, 12, 31)
                dtpFdatefrom.Value = datefrom
                dtpFdateto.Value = dateto
            ElseIf cboFDates.Text = "Last year" Then
                Dim datefrom As New DateTime
                Dim dateto As New DateTime
                datefrom = New DateTime(Now.Year - 1, 1, 1)

                dateto = New DateTime(Now.Year - 1, 12, 31)
                dtpFdatefrom.Value = datefrom
                dtpFdateto.Value = dateto
            ElseIf cboFDates.Text = "This year to date" Then
                Dim datefrom As New DateTime
                Dim dateto As New DateTime

                datefrom = New DateTime(Now.Year, 1, 1)
                dateto = Date.Today()

                dtpFdatefrom.Value = datefrom
                dtpFdateto.Value = dateto

            ElseIf cboFDates.Text = "Last year to date" Then
                Dim datefrom As New DateTime
                Dim dateto As New DateTime

                datefrom = New DateTime(Now.Year - 1, 1, 1)
                ' The end is the same day one year back; AddYears turns a leap day into the 28th
                ' of month 2.
                dateto = Date.Today.AddYears(-1)

                dtpFdatefrom.Value = datefrom
                dtpFdateto.Value = dateto

            End If
        Catch ex As Exception
        Finally

        End Try

    End Sub

    Private Sub dtpFFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFdatefrom.CloseUp
        Try
            ' Pulls the to date up to the from date, so changing the start never leaves a reversed
            ' range.
            If (dtpFdateto.Value < dtpFdatefrom.Value) Then dtpFdateto.Value = dtpFdatefrom.Value
        Catch ex As Exception
        Finally

        End Try
    End Sub

    Private Sub dtpFTo_CloseUp(sender As Object, e As EventArgs) Handles dtpFdateto.CloseUp
        Try
            ' Pulls the from date down to the to date, the mirror of the from picker's rule.
            If (dtpFdateto.Value < dtpFdatefrom.Value) Then dtpFdatefrom.Value = dtpFdateto.Value
        Catch ex As Exception
        Finally

        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        report()
    End Sub

    ''' <summary>
    ''' Refreshing from either viewer reruns the full load and redraws both viewers, not only the
    ''' one that raised the event.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub UIExpensesAnalysis_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Same full reload as the first viewer's refresh, so the two viewers always show data for the
    ''' same range.
    ''' </summary>
    Private Sub ReportViewer2_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer2.ReportRefresh
        report()
    End Sub

    Private Sub cboFDates_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFDates.SelectedIndexChanged

    End Sub
End Class
