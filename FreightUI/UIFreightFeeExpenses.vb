' Loads a freight fee expense report for a chosen date range and shows it in ReportViewer1. Report
' fills the company details table, a one-row table holding the selected dates, and the freight
' expense table, then refreshes the viewer. The date pickers dtpfrom and dtpto are the only source
' of the range. The preset combo writes both pickers and then clicks btnRefresh to run Report.
' Both queries share MySqlDataAdapter1 by replacing its SelectCommand before each Fill, so the
' fills must run one after another.
Imports MySql.Data.MySqlClient
Public Class UIFreightFeeExpenses
    Private datefrom As Date
    Private dateto As Date
    Dim mycon As New LansaVex.conn
    Private Sub UIFreightFeeExpenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Clears the table first so that repeated refreshes replace rows instead of appending them. If
    ''' mycon.connect returns false, the table stays empty and no message is shown.
    ''' </summary>
    Public Sub fillFreightExpenses()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            DsFreight.dtFreightExpenses.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectFreightFeeExpenses"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part of each picker is sent, so the stored procedure gets
                    ' midnight boundaries rather than the time the picker happened to hold.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsFreight.dtFreightExpenses)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Closes the connection on every path, including failures, so each call opens its own
            ' connection through mycon.connect.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                ' Cleared only after a connection succeeds, so a failed connect leaves the
                ' previous company rows in place.
                Me.DsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.DsFreight.dtCompanyDetails)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes the single row that carries the selected range into DsInvoice.dtDates, clearing it
    ''' first so that only one row exists. Errors here are swallowed silently.
    ''' </summary>
    Sub Dates()

        Try
            DsInvoice.dtDates.Clear()

            Dim DateColumn As DataColumn = DsInvoice.Tables("dtDates").Columns(0)
            Dim newRow As DataRow = DsInvoice.Tables("dtDates").NewRow
            newRow("datefrom") = dtpfrom.Value.Date
            newRow("dateto") = dtpto.Value.Date

            DsInvoice.dtDates.Rows.Add(newRow)
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' The viewer is refreshed last so that it reads all three tables after they have been filled.
    ''' </summary>
    Private Sub Report()
        companydetails()
        Dates()
        fillFreightExpenses()

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then

                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                ' Each branch sets both pickers and then clicks btnRefresh, so choosing a preset
                ' reloads the report straight away.
                Dim m As Integer = 1

                ' DaysInMonth gives the last day of the month, for example 29 for February in a
                ' leap year, so the range covers the whole month.
                Dim daysi As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim startDate = New Date(Now.Year, Now.Month, 1)
                Dim lastDate = New Date(Now.Year, Now.Month, daysi)

                dtpfrom.Value = startDate
                dtpto.Value = lastDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                Dim m As Integer = 1

                Dim daysi As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim startDate = New Date(Now.Year, Now.Month, 1)
                Dim lastDate As Date = Date.Today

                dtpfrom.Value = startDate
                dtpto.Value = lastDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                Dim t As New TimeSpan(1)
                Dim y = (Now.Date).Subtract(t)
                dtpfrom.Value = y
                dtpto.Value = y
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                Dim m As Integer = 1

                ' Wraps January to the previous year. Now.Month - 1 is 0, so the month becomes 12
                ' and the year drops by one.
                Dim days As Integer = Now.Month - 1
                Dim ye As Integer
                If days = 0 Then
                    days = 12
                    ye = Now.Year - 1
                Else
                    ye = Now.Year
                End If
                Dim startDate = New Date(ye, days, 1)
                Dim daysi As Integer = Date.DaysInMonth(ye, days)
                Dim lastDate = New Date(ye, days, daysi)

                dtpfrom.Value = startDate
                dtpto.Value = lastDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                Dim startDate = New Date(Now.Year, 1, 1)
                Dim lastDate = New Date(Now.Year, 12, 31)
                dtpfrom.Value = startDate
                dtpto.Value = lastDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then

                Dim startDate = New Date(Now.Year - 1, 1, 1)
                Dim lastDate = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = startDate
                dtpto.Value = lastDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                Dim startDate = New Date(Now.Year, 1, 1)
                Dim lastDate As Date = Date.Today
                dtpfrom.Value = startDate
                dtpto.Value = lastDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                Dim startDate = New Date(Now.Year - 1, 1, 1)
                ' Ends on the same day one year earlier. For February 29 this gives February 28,
                ' because AddYears keeps the result a valid date.
                Dim lastDate As Date = Date.Today.AddYears(-1)
                dtpfrom.Value = startDate
                dtpto.Value = lastDate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Report()
    End Sub

    ''' <summary>
    ''' Runs when the calendar drop-down closes. If the end date is now before the start date, the
    ''' end date is moved up to the start date, so the range never becomes inverted.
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
    ''' Mirror of the start check: an end date chosen before the start date moves the start date
    ''' back to match it.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
