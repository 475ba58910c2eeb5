' Builds a date-range report of company deposit refunds: it fills typed datasets from MySQL, then
' refreshes a ReportViewer. The report button runs four loaders in order (company details,
' currency, a one-row date table, then the stored-procedure rows) before refreshing the viewer.
' The loaders share one connection wrapper and one data adapter, and each one resets the adapter's
' SelectCommand before filling. The range combo sets both date pickers to a preset and clicks the
' report button, while the pickers' CloseUp handlers keep the from date no later than the to date.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Public Class UICompanyDepositRefund
    ''' <summary>
    ''' The connection wrapper is shared by every loader; each loader calls connect and then closes
    ''' the connection in Finally, so the loaders run one after another and never nest.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Private Sub UICompanyDepositRefund_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Loads the refund rows for the picked range into the report table; any error is swallowed, so
    ''' a failed query leaves the table empty.
    ''' </summary>
    Sub loadstatement()
        Dim mycomm As New MySqlCommand
        Try
            ' The table is cleared first so that pressing the button again replaces the rows
            ' rather than appending to them.
            Me.dsReports.dtCompanyShipLineDeposits.Clear()
            If mycon.connect Then
                With mycomm
                    .Connection = mycon._cn

                    .CommandText = "selectCompanyDepositRefund"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part of each picker is passed, so the time of day never
                    ' reaches the procedure.
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)
                End With
                ' The adapter is shared with the other loaders, so its SelectCommand must be set
                ' here before every Fill.
                Me.MySqlDataAdapter1.SelectCommand = mycomm
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtCompanyShipLineDeposits)
            End If
        Catch ex As Exception

        Finally
            If mycomm.Connection IsNot Nothing Then mycomm.Connection.Close()
            mycomm.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' The report refreshes only after all four tables have been filled, so it reads the current
    ''' range and its header data.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        companydetails()
        currency()
        Dates()
        loadstatement()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Writes a single row holding the range into dtDates, cleared first so the report sees exactly
    ''' one row.
    ''' </summary>
    Sub Dates()


        Try
            Me.dsInvoice.dtDates.Clear()

            Dim col As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            Dim newrow As DataRow = Me.dsInvoice.Tables("dtDates").NewRow

            ' The dates are stored as text through ToString, so their format follows the current
            ' culture and includes a midnight time.
            newrow("datefrom") = Me.dtpfrom.Value.Date.ToString
            newrow("dateto") = Me.dtpto.Value.Date.ToString
            Me.dsInvoice.dtDates.Rows.Add(newrow)

        Catch ex As Exception

        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Unlike the other loaders, this one shows any error in a message box.
    ''' </summary>
    Private Sub companydetails()

        Dim mycomm As New MySqlCommand

        Try

            If mycon.connect Then
                With mycomm

                    .Connection = mycon._cn

                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycomm
                Me.dsFreight.dtCompanyDetails.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycomm.Connection IsNot Nothing Then mycomm.Connection.Close()
            mycomm.Dispose()
        End Try

    End Sub
    Sub currency()

        Dim mycomm As New MySqlCommand

        Try

            If mycon.connect Then
                With mycomm

                    .Connection = mycon._cn

                    .CommandText = "select * from currency"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycomm
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If mycomm.Connection IsNot Nothing Then mycomm.Connection.Close()
            mycomm.Dispose()
        End Try
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            Dim myDay As Integer = 1

            ' DaysInMonth gives the last day, so February 2024 yields 29 and a range of Feb 1 to
            ' Feb 29.
            Dim daysInMonth As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim dtFirst As New DateTime(Now.Year, Now.Month, 1)
            Dim dtLast As New DateTime(Now.Year, Now.Month, daysInMonth)
            dtpfrom.Value = dtFirst
            dtpto.Value = dtLast
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            Dim myDay As Integer = 1

            Dim daysInMonth As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim dtFirst As New DateTime(Now.Year, Now.Month, 1)
            Dim dtLast As Date = Date.Today

            dtpfrom.Value = dtFirst
            dtpto.Value = dtLast
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then

            ' TimeSpan(1) is one tick, so midnight minus one tick lands on yesterday's last
            ' instant, and the later .Date gives yesterday.
            Dim timeSpanOneDay As TimeSpan = New TimeSpan(1)
            Dim dateYesterday As Date = Now.Date.Subtract(timeSpanOneDay)
            dtpfrom.Value = dateYesterday
            dtpto.Value = dateYesterday
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then

            Dim myDay As Integer = 1


            ' January gives 0, which wraps to December of the previous year; for example, January
            ' 2025 becomes Dec 1 to Dec 31, 2024.
            Dim myMonth As Integer = Now.Month - 1
            Dim myYear As Integer
            If myMonth = 0 Then
                myMonth = 12
                myYear = Now.Year - 1
            Else
                myYear = Now.Year
            End If
            Dim dtFirst As New DateTime(myYear, myMonth, 1)
            Dim daysInMonth As Integer = DateTime.DaysInMonth(myYear, myMonth)
            Dim dtLast As New DateTime(myYear, myMonth, daysInMonth)

            dtpfrom.Value = dtFirst
            dtpto.Value = dtLast
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            Dim dtFirst As New DateTime(Now.Year, 1, 1)
            Dim dtLast As New DateTime(Now.Year, 12, 31)

            dtpfrom.Value = dtFirst
            dtpto.Value = dtLast
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            Dim dtFirst As New DateTime(Now.Year - 1, 1, 1)
            Dim dtLast As New DateTime(Now.Year - 1, 12, 31)

            dtpfrom.Value = dtFirst
            dtpto.Value = dtLast
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            Dim dtFirst As New DateTime(Now.Year, 1, 1)
            Dim dtLast As Date = Date.Today

            dtpfrom.Value = dtFirst
            dtpto.Value = dtLast
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            Dim dtFirst As New DateTime(Now.Year - 1, 1, 1)
            ' AddYears keeps the same day last year; on Feb 29 it gives Feb 28.
            Dim dtLast As Date = Date.Today.AddYears(-1)

            dtpfrom.Value = dtFirst
            dtpto.Value = dtLast
            btnReport.PerformClick()
        End If

    End Sub
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' When the from date is moved past the to date, the to date is pushed forward to match
            ' it.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' When the to date is moved before the from date, the from date is pulled back to
            ' match it.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
