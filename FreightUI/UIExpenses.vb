' Shows an expenses report for a chosen date range. The two date pickers hold the range. A refresh
' copies that range into a one-row dates table, reloads the currency list and loads expense rows
' from the selectExpenses stored procedure, then redraws the report viewer. Each preset in the
' date combo box only sets the two pickers and then triggers that same refresh. Both database
' loads share the mycon connection object and MySqlDataAdapter1, so each load sets its own select
' command and closes the connection when it finishes.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIExpenses
    ''' <summary>
    ''' Shared by currency and fillDT; each query runs only when connect returns True, and the _cn
    ''' connection is closed after each one.
    ''' </summary>
    Dim mycon As New conn
    Private Sub UIExpenses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Sub Dates()
        ' Cleared first so the table holds exactly one row with the current from and to dates,
        ' without their time parts; any error here is swallowed without a message.
        DsInvoice.dtDates.Clear()
        Try
            Dim col1 As DataColumn = DsInvoice.Tables("dtDates").Columns(0)
            Dim row As DataRow = DsInvoice.Tables("dtDates").NewRow()
            row("datefrom") = dtpfrom.Value.Date
            row("dateto") = dtpto.Value.Date
            DsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try

    End Sub
    Sub currency()
        Dim cmd As New MySqlCommand
        Try
            ' When connect does not return True, nothing is queried and dtCurrency keeps its
            ' previous rows, because the Clear below runs only after a successful connect.
            If mycon.connect = True Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                DsFreight.dtCurrency.Clear()
                Me.MySqlDataAdapter1.Fill(DsFreight.dtCurrency)
            End If




        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Closing in Finally releases the shared connection even when Fill throws, so fillDT
            ' can connect again right after.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            ' Cleared before connecting, so a failed connection leaves the expense table empty
            ' instead of showing rows from the previous range.
            Me.DsOtherExpenses.dtExpenses.Clear()

            If mycon.connect = True Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectExpenses"
                    .CommandType = CommandType.StoredProcedure
                    ' The names pdate and pdate1 must match the stored procedure's parameters;
                    ' .Date strips the time, so both bounds are whole days.
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)

                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.DsOtherExpenses.dtExpenses)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        ' Order matters: the tables are filled before RefreshReport so the viewer draws the new
        ' range, and currency and fillDT each open and close the connection in turn.
        Dates()
        currency()
        fillDT()
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged
        Try
            '---------------------------------------
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
                '-----------------------------------------
            ElseIf cboDate.Text = "This month" Then

                Dim datestart, dateend As Date

                Dim howmany, first, last, yr, mn As Integer

                first = 1

                ' Example: for February in a leap year this gives 29, so the range runs from day 1
                ' to day 29 of the current month.
                howmany = System.DateTime.DaysInMonth(Now.Year, Now.Month)

                yr = Now.Year

                mn = Now.Month

                datestart = New Date(yr, mn, 1)

                dateend = New Date(yr, mn, howmany)

                dtpfrom.Value = datestart
                dtpto.Value = dateend

                btnRefresh.PerformClick()

                '----------------------------------------------
            ElseIf cboDate.Text = "This month to date" Then

                Dim datestart, dateend As Date

                Dim howmany, first, yr, mn As Integer

                first = 1

                howmany = System.DateTime.DaysInMonth(Now.Year, Now.Month)

                yr = Now.Year

                mn = Now.Month

                datestart = New Date(yr, mn, 1)

                dateend = System.DateTime.Today

                dtpfrom.Value = datestart
                dtpto.Value = dateend

                btnRefresh.PerformClick()
                '-----------------------------------------------------
            ElseIf cboDate.Text = "Yesterday" Then

                ' TimeSpan(1) is a single tick, so the result is one tick before midnight today,
                ' which falls on yesterday's date; fillDT later drops the time through .Date.
                Dim start As New TimeSpan(1)

                Dim datestart As Date

                Dim dateend As Date = Now.Date.Subtract(start)

                datestart = dateend

                dtpfrom.Value = datestart
                dtpto.Value = dateend

                btnRefresh.PerformClick()
                '------------------------------------------------
            ElseIf cboDate.Text = "Last month" Then

                Dim mn, firstMonth, newfirstMonth As Integer

                firstMonth = 1

                mn = Now.Month - 1

                Dim yr As Integer

                ' January gives month 0, which wraps to December of the previous year.
                If mn = 0 Then
                    mn = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If

                Dim datestart, dateend As Date

                datestart = New Date(yr, mn, 1)
                newfirstMonth = System.DateTime.DaysInMonth(yr, mn)

                dateend = New Date(yr, mn, newfirstMonth)

                dtpfrom.Value = datestart
                dtpto.Value = dateend

                btnRefresh.PerformClick()
                '-------------------------------------------------
            ElseIf cboDate.Text = "This year" Then

                Dim datestart, dateend As Date
                datestart = New Date(Now.Year, 1, 1)
                dateend = New Date(Now.Year, 12, 31)

                dtpfrom.Value = datestart
                dtpto.Value = dateend

                btnRefresh.PerformClick()
                '------------------------------------------
            ElseIf cboDate.Text = "Last year" Then

                Dim datestart, dateend As Date

                datestart = New Date(Now.Year - 1, 1, 1)
                dateend = New Date(Now.Year - 1, 12, 31)

                dtpfrom.Value = datestart
                dtpto.Value = dateend

                btnRefresh.PerformClick()
                '---------------------------------------------------
            ElseIf cboDate.Text = "This year to date" Then

                Dim datestart, dateend As Date

                datestart = New Date(Now.Year, 1, 1)
                dateend = System.DateTime.Today
                dtpfrom.Value = datestart
                dtpto.Value = dateend

                btnRefresh.PerformClick()
                '---------------------------------------------------------
            ElseIf cboDate.Text = "Last year to date" Then

                Dim datestart, dateend As Date

                datestart = New Date(Now.Year - 1, 1, 1)

                ' AddYears keeps the same day where it exists; if today is 29 February, this
                ' becomes 28 February of last year.
                dateend = System.DateTime.Today.AddYears(-1)

                dtpfrom.Value = datestart
                dtpto.Value = dateend

                btnRefresh.PerformClick()
            End If

            '------------------------------------------------------------------

        Catch ex As Exception

        End Try
    End Sub
End Class
