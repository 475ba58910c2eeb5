' Loads payroll report data for one salary date into a shared typed dataset and then redraws five
' report viewers. The refresh button runs reports, which clears and refills each dataset table in
' turn through one shared data adapter; each fill builds its own command and swaps it in. The date
' picker is the only input: the stored procedures get its date, the processed-by query gets its
' month and year, and Dates copies it into a one-row table. The period combo moves the picker to
' the first day of a month and then triggers the same refresh.
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIProccessedSalaries

    ''' <summary>
    ''' Shared by every fill method. Each one calls connect before it uses _cn, and each closes the
    ''' connection in its Finally block, so every fill runs in its own open-and-close cycle.
    ''' </summary>
    Private mycon As New conn
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        reports()
    End Sub

    ''' <summary>
    ''' All tables are reloaded before any viewer is refreshed, so the viewers redraw only after
    ''' every table holds the newly selected date's data.
    ''' </summary>
    Private Sub reports()
        companydetails()
        Currency()
        Dates()
        fillDT()
        fillDTProccessed()
        fillDTBanks()
        fillProcessedBy()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
        ReportViewer3.RefreshReport()
        ReportViewer4.RefreshReport()
        ReportViewer5.RefreshReport()
    End Sub

    Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            ' Errors are shown in a message box. A failed load still shows as an empty or partial
            ' report.
            dsPayRollStuff.dtProcessedSalaries.Clear()
            ' If connect returns False, the table stays cleared and no message is shown.
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptselectProcessedSalaries"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part is sent, so any time of day on the picker is dropped.
                    .Parameters.AddWithValue("pSalaryDate", Me.dtpDate.Value.Date)
                End With
                ' The one adapter is reused by every fill, and each fill overwrites its
                ' SelectCommand. This works only because the fills run one after another.
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtProcessedSalaries)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' This runs whether Fill succeeded or threw. It is skipped when connect failed,
            ' because Connection was never assigned in that case.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    Sub fillDTProccessed()
        Dim cmd As New MySqlCommand
        Try
            ' This method loads dtSalaries, not a table named after the method.
            dsPayRollStuff.dtSalaries.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "payrollrptProcessedSalaries"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pSalaryDate", Me.dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtSalaries)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    Sub fillProcessedBy()
        Dim cmd As New MySqlCommand
        Try
            dsPayRollStuff.dtProcessedBy.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    ' Matches on month and year rather than the exact date. For example, a picker
                    ' on the 15th of month 3 gives @pMonth 3, so salaries saved on any day of that
                    ' month count. DISTINCT lists each user once however many rows they processed.
                    .CommandText = "select distinct(fullname) from users u, payrollsalaries ps where u.userid = ps.userid and ps.salarymonth = @pMonth and ps.salaryyear = @pYear"
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("@pMonth", Me.dtpDate.Value.Month)
                    .Parameters.AddWithValue("@pYear", Me.dtpDate.Value.Year)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtProcessedBy)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    Sub fillDTBanks()
        Dim cmd As New MySqlCommand
        Try
            dsPayRollStuff.dtProcessedBankSalaries.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptselectProcessedBankSalaries"
                    .CommandType = CommandType.StoredProcedure
                    ' Same pattern as fillDT, but it fills the bank-salary table.
                    .Parameters.AddWithValue("pSalaryDate", Me.dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtProcessedBankSalaries)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    Sub Currency()
        Dim cmd As New MySqlCommand
        Try
            dsPayRollStuff.dtCurrency.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    ' Not filtered by date, so the same rows are reloaded on every refresh.
                    .CommandText = "Select * from Currency"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtCurrency)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Builds a one-row table holding the selected date. Any exception here is swallowed without a
    ''' message.
    ''' </summary>
    Sub Dates()
        Try
            Me.dsPayRollStuff.dtSalaryDate.Clear()
            Dim col As DataColumn = Me.dsPayRollStuff.Tables("dtSalaryDate").Columns(0)
            Dim row As DataRow = Me.dsPayRollStuff.Tables("dtSalaryDate").NewRow
            ' Time is dropped, matching the date passed to the stored procedures.
            row.Item("SalaryDate") = Me.dtpDate.Value.Date
            Me.dsPayRollStuff.dtSalaryDate.Rows.Add(row)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try

            Me.dsPayRollStuff.dtCompany.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    ' Loads the whole table with no filter, the same as Currency.
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtCompany)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Only the three exact texts below act; any other text leaves the picker unchanged. Errors are
    ''' swallowed silently.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            Dim month, stDays As Integer
            Dim stDate, lastDate As DateTime

            'THIS MONTH
            If Me.cboDate.Text = "This month" Then
                stDays = 1
                Dim days As Integer
                days = System.DateTime.DaysInMonth(DateAndTime.Now.Year, DateAndTime.Now.Month)

                stDate = New System.DateTime(DateAndTime.Now.Year, DateAndTime.Now.Month, stDays)
                lastDate = New System.DateTime(DateAndTime.Now.Year, DateAndTime.Now.Month, days)

                ' The picker is always set to day 1. Reports depend only on the date value, the
                ' month and the year.
                Me.dtpDate.Value = stDate
                ' Runs the same handler as a user click, so the whole report reload follows.
                btnRefresh.PerformClick()
                'LAST MONTH
            ElseIf Me.cboDate.Text = "Last month" Then
                stDays = 1
                ' In January this gives 0, which wraps to month 12 of the previous year.
                month = DateAndTime.Now.Month - 1
                Dim theyear As Integer

                If month = 0 Then
                    month = 12
                    theyear = DateAndTime.Now.Year - 1
                Else
                    theyear = DateAndTime.Now.Year
                End If
                Dim days As Integer

                stDate = New System.DateTime(theyear, month, stDays)
                days = System.DateTime.DaysInMonth(theyear, month)
                lastDate = New System.DateTime(theyear, month, days)

                Me.dtpDate.Value = stDate
                btnRefresh.PerformClick()
                'NEXT MONTH
            ElseIf Me.cboDate.Text = "Next month" Then
                stDays = 1
                ' In December this gives 13, which wraps to month 1 of the next year.
                month = DateAndTime.Now.Month + 1
                Dim theyear As Integer

                If month = 13 Then
                    month = 1
                    theyear = DateAndTime.Now.Year + 1
                Else
                    theyear = DateAndTime.Now.Year
                End If
                Dim days As Integer

                stDate = New System.DateTime(theyear, month, stDays)
                days = System.DateTime.DaysInMonth(theyear, month)
                lastDate = New System.DateTime(theyear, month, days)

                Me.dtpDate.Value = stDate
                btnRefresh.PerformClick()

            End If
        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub UIProccessedSalaries_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the exact value "Boss" shows the approve item. Every other group, including an
        ' empty one, hides it.
        If UserGroup = "Boss" Then
            tsApprove.Visible = True
        Else
            tsApprove.Visible = False
        End If
    End Sub
End Class
