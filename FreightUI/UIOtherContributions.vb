' Builds a report of other payroll contributions for a chosen date range. The date combo box or
' the two pickers set the range, and the refresh button runs reports. That reloads the company,
' date-range, contribution and currency tables of dsPayRollStuff, then redraws ReportViewer1. Each
' loader points the shared MySqlDataAdapter1 at its own command before filling and closes the
' mycon connection afterwards, so each loader calls mycon.connect again for itself.
Imports LansaVex
Public Class UIOtherContributions
    ''' <summary>
    ''' Shared connection helper: its connect result decides whether a query command is built, and
    ''' its _cn connection is closed in each loader's Finally block.
    ''' </summary>
    Dim mycon As New conn
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        reports()
    End Sub
    ''' <summary>
    ''' Runs the loaders one after another, so each fill finishes before the next loader replaces
    ''' the adapter's SelectCommand. The viewer refresh comes last, so the report reads all four
    ''' refilled tables.
    ''' </summary>
    Private Sub reports()
        companydetails()
        Dates()
        fillDT()
        currency()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Turns the chosen preset label into a from/to pair, then clicks refresh so the report reloads
    ''' at once. A label matching no branch changes nothing, and any exception is swallowed.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim day As Integer = 1
                Dim days As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim firstthismonth As New DateTime(Now.Year, Now.Month, day)
                Dim lastthismonth As New DateTime(Now.Year, Now.Month, days)
                dtpfrom.Value = firstthismonth
                dtpto.Value = lastthismonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim day As Integer = 1
                Dim days As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim firstthismonth As New DateTime(Now.Year, Now.Month, day)
                Dim lastthismonth As DateTime = DateTime.Today
                dtpfrom.Value = firstthismonth
                dtpto.Value = lastthismonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim days As New TimeSpan(1)
                Dim yesterday = Now.Date.Subtract(days)
                dtpfrom.Value = yesterday
                dtpto.Value = yesterday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim day As Integer = 1
                ' For January, Now.Month - 1 gives 0, so the month wraps to 12 and the year drops
                ' by one. For a current month of 5, the range becomes the first to the last day of
                ' month 4 of this year.
                Dim lastmonth = Now.Month - 1
                Dim year As Integer
                If lastmonth = 0 Then
                    lastmonth = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If
                Dim firstthismonth As New DateTime(year, lastmonth, day)
                ' Month length comes from DaysInMonth for that year, so February ends on 29 in a
                ' leap year and on 28 otherwise.
                Dim days As Integer = DateTime.DaysInMonth(year, lastmonth)
                Dim lastthismonth As New DateTime(year, lastmonth, days)
                dtpfrom.Value = firstthismonth
                dtpto.Value = lastthismonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim firstthisyear As New DateTime(Now.Year, 1, 1)
                Dim lastthisyear As New DateTime(Now.Year, 12, 31)
                dtpfrom.Value = firstthisyear
                dtpto.Value = lastthisyear
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim firstthisyear As New DateTime(Now.Year - 1, 1, 1)
                Dim lastthisyear As New DateTime(Now.Year - 1, 12, 31)
                dtpfrom.Value = firstthisyear
                dtpto.Value = lastthisyear
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim firstthisyear As New DateTime(Now.Year, 1, 1)
                Dim lastthisyear As DateTime = DateTime.Today
                dtpfrom.Value = firstthisyear
                dtpto.Value = lastthisyear
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim firstthisyear As New DateTime(Now.Year - 1, 1, 1)
                ' The end is today shifted back one year; AddYears turns 29 February into 28
                ' February when the earlier year is not a leap year.
                Dim lastthisyear As DateTime = DateTime.Today.AddYears(-1)
                dtpfrom.Value = firstthisyear
                dtpto.Value = lastthisyear
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' After the start picker closes, pulls the end forward to match if it now lies before the
    ''' start, so from never exceeds to.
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
    ''' Mirror of the start handler: a new end earlier than the start drags the start back to it.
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
    ''' Fills the contributions table from the payrollrptOtherContributions stored procedure,
    ''' passing the picker dates with their time parts removed as pdate1 and pdate2. The table is
    ''' cleared first, so a failed connect leaves it empty rather than stale. Errors are shown in a
    ''' message box.
    ''' </summary>
    Sub fillDT()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsPayRollStuff.dtOtherrContributions.Clear()
            If (mycon.connect = True) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "payrollrptOtherContributions"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtOtherrContributions)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the company details table used by the report. Unlike fillDT, this loader discards
    ''' errors without a message.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If (mycon.connect = True) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.dsPayRollStuff.dtCompany.Clear()
            MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtCompany)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    Private Sub UIProccessedSalaries_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Loads only the currencyname column into dtCurrency, clearing earlier rows first; failures
    ''' are swallowed.
    ''' </summary>
    Sub currency()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If (mycon.connect = True) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.dsPayRollStuff.dtCurrency.Clear()
            MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtCurrency)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub Dates()
        Try
            Dim item As DataColumn = Me.dsPayRollStuff.Tables("dtDates").Columns(0)
            ' Replaces any earlier row with one holding the chosen range for the report's dtDates source.
            Me.dsPayRollStuff.dtDates.Clear()
            Dim itm As DataRow = Me.dsPayRollStuff.Tables("dtDates").NewRow
            ' Time parts are dropped so the range stored for the report matches the whole-day
            ' dates that fillDT passes to the stored procedure.
            itm("datefrom") = dtpfrom.Value.Date
            itm("dateto") = dtpto.Value.Date

            Me.dsPayRollStuff.dtDates.Rows.Add(itm)

        Catch ex As Exception
        Finally

        End Try

    End Sub

End Class
