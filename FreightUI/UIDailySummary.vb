Imports LansaVex
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Daily petty-cash summary. Each refresh reloads all report tables for the day in dtpfrom.
''' </summary>
Public Class UIDailySummary
    Dim mycon As New conn
    Dim datefrom, dateto As Date
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


    End Sub
    ''' <summary>
    ''' Only fromdate is kept, and the pickers are not set from it, so the report still loads the
    ''' day shown in dtpfrom.
    ''' </summary>
    Public Sub New(ByVal fromdate As Date, ByVal todate As Date)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        datefrom = fromdate.Date

    End Sub

    Private Sub UIDailySummary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub
    ''' <summary>
    ''' Loads the day's summary rows for the report through the selectDailySummary procedure.
    ''' </summary>
    Public Sub fillDT()

        Dim mycmd As New MySqlCommand
        Try
            ' Cleared before filling so each refresh replaces the rows instead of adding to them.
            dsOtherExpenses.dtDailySummary.Clear()
            If mycon.connect() Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectDailySummary"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part is passed, so the picker's time of day cannot shift the
                    ' day the procedure reports on.
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                End With
                ' MySqlDataAdapter1 is shared by every loader, and each one swaps in its own
                ' SelectCommand before filling.
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtDailySummary)
            End If

        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Public Sub fillDTEmpAcc()

        Dim mycmd As New MySqlCommand
        Try
            dsOtherExpenses.dtDailySummaryEmpAcc.Clear()
            If mycon.connect() Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectDailySummaryEmpAcc"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtDailySummaryEmpAcc)
            End If

        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Public Sub customeAccountDetails()

        Dim mycmd As New MySqlCommand
        Try
            dsOtherExpenses.dtCustomerAccountDetail.Clear()
            If mycon.connect() Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectcustomerdailysummarydetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtCustomerAccountDetail)
            End If

        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Public Sub cashfloat()
        ' Cleared first so the table holds exactly one row, the one added below.
        dsOtherExpenses.dtCashFloat.Clear()
        Dim mycmd As New MySqlCommand
        Try

            If mycon.connect() Then

                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectpettycashfloat"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    ' These output names must match the stored procedure's parameter names
                    ' exactly, or ExecuteNonQuery fails.
                    .Parameters.Add("cashfloat", MySqlDbType.Decimal)
                    .Parameters("cashfloat").Direction = ParameterDirection.Output
                    .Parameters.Add("mybalanceBF", MySqlDbType.Decimal)
                    .Parameters("mybalanceBF").Direction = ParameterDirection.Output
                    .Parameters.Add("customerAccount", MySqlDbType.Decimal)
                    .Parameters("customerAccount").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim row As DataRow = dsOtherExpenses.Tables("dtCashFloat").NewRow()
                    ' A NULL output becomes 0.0, so a day with no float or balance brought forward
                    ' shows zero instead of a blank.
                    row.Item("cashfloat") = IIf(.Parameters("cashfloat").Value Is DBNull.Value, 0.0, .Parameters("cashfloat").Value)
                    row.Item("balanceBF") = IIf(.Parameters("mybalanceBF").Value Is DBNull.Value, 0.0, .Parameters("mybalanceBF").Value)
                    row.Item("customerAccount") = IIf(.Parameters("customerAccount").Value Is DBNull.Value, 0.0, .Parameters("customerAccount").Value)
                    dsOtherExpenses.dtCashFloat.Rows.Add(row)
                End With


            End If

        Catch ex As Exception
            ' This is the only loader that shows its error; the others fail silently and leave
            ' their table as it is.
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try

    End Sub

    Public Sub currency()

        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect() Then

                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Public Sub Dates()

        Try

            Dim tbldate As DataColumn = dsOtherExpenses.Tables("dtDates").Columns(0)
            ' The new row is not yet in the table, so the Clear below leaves it intact.
            Dim dtcom As DataRow = dsOtherExpenses.Tables("dtDates").NewRow()
            dsOtherExpenses.dtDates.Clear()

            dtcom.Item("datefrom") = dtpfrom.Value.Date
            dtcom.Item("dateto") = dtpto.Value.Date
            dsOtherExpenses.dtDates.Rows.Add(dtcom)

        Catch ex As Exception

        Finally

        End Try

    End Sub

    Private Sub companydetails()
        Dim mycmd As New MySqlCommand
        Try

            If mycon.connect() Then

                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If


        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                Dim NumberOfDays As Integer = 1 'This sets a local variable to store the number of days in.
                Dim StartDate As Date ' Sets a variable to see when the month starts
                Dim EndDate As Date  ' Sets a variable to see when the month ends

                ' DaysInMonth accounts for leap years, so February gives 29 in a leap year and 28
                ' otherwise.
                NumberOfDays = DateTime.DaysInMonth(Now.Year, Now.Month)
                'This function is a number in a month, so 28, 29, 30 or 31

                StartDate = New DateTime(Now.Year, Now.Month, 1)
                ' This is a date value starting with the first day of the month

                EndDate = New DateTime(Now.Year, Now.Month, NumberOfDays)
                ' This is a date value of the final day in the month.

                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                Dim NumberOfDays As Integer = 1 'This sets a local variable to store the number of days in.
                Dim StartDate As Date ' Sets a variable to see when the month starts
                Dim EndDate As Date  ' Sets a variable to see when the month ends

                NumberOfDays = DateTime.DaysInMonth(Now.Year, Now.Month)
                'This function is a number in a month, so 28, 29, 30 or 31

                StartDate = New DateTime(Now.Year, Now.Month, 1)
                ' This is a date value starting with the first day of the month

                EndDate = Date.Today

                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so the result is the last instant of the previous day;
                ' the loaders only use its Date part, which gives yesterday.
                Dim oneday As New TimeSpan(1)
                Dim today As Date = Now.Date
                Dim result As Date = today.Subtract(oneday)
                dtpfrom.Value = result
                dtpto.Value = result
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "Last month" Then
                Dim NumberOfDays As Integer = 1 'This sets a local variable to store the number of days in.
                Dim StartDate As Date ' Sets a variable to see when the month starts
                Dim EndDate As Date  ' Sets a variable to see when the month ends
                Dim mnth As Integer
                Dim yr As Integer = Now.Year

                ' January wraps to December of the previous year: month 1 gives month 12, with the
                ' year lowered by one.
                mnth = (Now.Month - 1)
                If mnth = 0 Then
                    mnth = 12
                    yr = yr - 1
                End If

                StartDate = New DateTime(yr, mnth, 1)
                ' This is a date value starting with the first day of the month
                NumberOfDays = DateTime.DaysInMonth(yr, mnth)
                EndDate = New DateTime(yr, mnth, NumberOfDays)

                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                Dim StartDate As Date ' Sets a variable to see when the year starts
                Dim EndDate As Date  ' Sets a variable to see when the year ends


                StartDate = New DateTime(Now.Year, 1, 1)
                ' This is a date value starting with the first day of the year
                EndDate = New DateTime(Now.Year, 12, 31)
                ' This is a date value of the final day in the year.

                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                Dim StartDate As Date ' Sets a variable to see when the year starts
                Dim EndDate As Date  ' Sets a variable to see when the year ends



                StartDate = New DateTime(Now.Year - 1, 1, 1)
                ' This is a date value starting with the first day of the year
                EndDate = New DateTime(Now.Year - 1, 12, 31)
                ' This is a date value of the final day in the year.

                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This year to date" Then
                Dim StartDate As Date ' Sets a variable to see when the year starts
                Dim EndDate As Date  ' Sets a variable to see when the year ends

                StartDate = New DateTime(Now.Year, 1, 1)
                ' This is a date value starting with the first day of the year
                EndDate = Date.Today

                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                Dim StartDate As Date ' Sets a variable to see when the year starts
                Dim EndDate As Date  ' Sets a variable to see when the year ends

                StartDate = New DateTime(Now.Year - 1, 1, 1)
                ' This is a date value starting with the first day of the year
                EndDate = Date.Today.AddYears(-1)

                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()

            End If


        Catch ex As Exception

        End Try

    End Sub
    Private Function checkDate() As Boolean
        Dim dayStart As New daystartamount(0, Nothing, Nothing, "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim count As Integer = 0
        ' Counts the petty-cash records for the chosen day; zero stops the report from loading.
        count = dayStart.checkPettyCashDay(dtpfrom.Value.Date)
        If count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click

        Try


            ' The gate looks only at dtpfrom; the end date never decides whether the report loads.
            If checkDate() = False Then
                MsgBox("No petty cash recordedfor this day")
                Return
            End If

            datefrom = dtpfrom.Value.Date
            ' The loaders read dtpfrom and dtpto directly, not these two fields.
            dateto = dtpto.Value.Date
            dsOtherExpenses.dtDailySummary.Clear()
            dsOtherExpenses.dtDates.Clear()
            ' Every table the report binds to is loaded before RefreshReport, so the report
            ' renders once with complete data.
            currency()
            companydetails()
            Dates()
            cashfloat()
            fillDT()
            fillDTEmpAcc()
            customeAccountDetails()
            ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Moving the start past the end pulls the end forward, so from never comes after to.
            ' This runs only when the dropdown closes.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try

            ' Moving the end before the start pulls the start back to it.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' The viewer's own refresh button runs the same path as the Refresh button, so it also
        ' re-checks that petty cash was opened for the chosen day.
        btnRefresh.PerformClick()
    End Sub
End Class
