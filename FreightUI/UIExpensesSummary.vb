' Builds a date-range expenses report in ReportViewer1 by filling typed dataset tables from MySQL
' stored procedures and a currency query, then refreshing the viewer. Each loader follows the same
' steps. It clears its table, connects through mycon, binds a new command to the dtpfrom and dtpto
' dates on the shared MySqlDataAdapter1, fills the table, and closes the connection in Finally.
' report runs these loaders in sequence before RefreshReport. Approval only applies to single-day
' ranges, and the approve button is shown only to the "Boss" user group. The two pickers are kept
' so that the from-date is never after the to-date.
Imports MySql.Data.MySqlClient
Public Class UIExpensesSummary
    ''' <summary>
    ''' Shared connection helper. Every method closes _cn in Finally, so each later call depends on
    ''' connect returning True again before it uses _cn.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Private Sub UIDailySum_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Fills every report table and then refreshes the viewer. RefreshReport must come last so the
    ''' viewer renders the tables just filled rather than the previous range's data.
    ''' </summary>
    Private Sub report()
        Dates()
        fillDT()
        fillDTTransport()
        currency()
        seeApproved()
        DriverAccountDetails()

        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Calls selectpettycashfloat for the selected range and reads four decimal output parameters
    ''' into one new dtCashFloat row. Any output that comes back as DBNull is stored as 0.0, so if
    ''' the procedure yields NULL for mybalanceBF, the row's balanceBF is 0.0.
    ''' </summary>
    Public Sub cashfloat()
        dsOtherExpenses.dtCashFloat.Clear()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectpettycashfloat"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)
                    .Parameters.Add("cashfloat", MySqlDbType.Decimal)
                    .Parameters.Item("cashfloat").Direction = ParameterDirection.Output
                    .Parameters.Add("mybalanceBF", MySqlDbType.Decimal)
                    .Parameters.Item("mybalanceBF").Direction = ParameterDirection.Output
                    .Parameters.Add("customerAccount", MySqlDbType.Decimal)
                    .Parameters.Item("customerAccount").Direction = ParameterDirection.Output
                    .Parameters.Add("transportAccount", MySqlDbType.Decimal)
                    .Parameters.Item("transportAccount").Direction = ParameterDirection.Output
                    ' Output parameter values are only populated after the command executes, so
                    ' this call must come before the reads below.
                    .ExecuteNonQuery()

                    Dim newrow As DataRow = dsOtherExpenses.Tables("dtCashFloat").NewRow
                    newrow("cashfloat") = IIf(.Parameters.Item("cashfloat").Value Is DBNull.Value, 0.0, .Parameters.Item("cashfloat").Value)
                    newrow("balanceBF") = IIf(.Parameters.Item("mybalanceBF").Value Is DBNull.Value, 0.0, .Parameters.Item("mybalanceBF").Value)
                    newrow("customerAccount") = IIf(.Parameters.Item("customerAccount").Value Is DBNull.Value, 0.0, .Parameters.Item("customerAccount").Value)
                    newrow("transportAccount") = IIf(.Parameters.Item("transportAccount").Value Is DBNull.Value, 0.0, .Parameters.Item("transportAccount").Value)
                    dsOtherExpenses.dtCashFloat.Rows.Add(newrow)
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the expenses summary rows for the selected range into dtDailySummary.
    ''' </summary>
    Public Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            ' The clear runs before the connect check, so if connect returns False the table stays
            ' empty and no message is shown.
            DAccounting.dtDailySummary.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectExpensesSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)
                End With
                ' The adapter is shared by every loader, so its SelectCommand is replaced on each
                ' call before Fill.
                MySqlDataAdapter1.SelectCommand = cmd
                ' Any error is shown. The table stays cleared and the report still renders without
                ' those rows.
                MySqlDataAdapter1.Fill(DAccounting.dtDailySummary)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the transport expenses for the range into dtTransportExpenses, in the same way as
    ''' fillDT.
    ''' </summary>
    Public Sub fillDTTransport()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtTransportExpenses.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptselectTransportExpenses"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DAccounting.dtTransportExpenses)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes a single row holding the from-date and to-date into dtDate for the report to read.
    ''' Clearing first keeps exactly one row, and any error is silently ignored.
    ''' </summary>
    Public Sub Dates()
        Try
            DAccounting.dtDate.Clear()
            Dim col As DataColumn = DAccounting.Tables("dtDate").Columns(0)
            Dim newrow As DataRow = DAccounting.Tables("dtDate").NewRow
            newrow("date") = dtpfrom.Value.Date
            newrow("date1") = dtpto.Value.Date
            DAccounting.dtDate.Rows.Add(newrow)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Reloads every currency name with a plain text query that does not depend on the selected
    ''' dates.
    ''' </summary>
    Public Sub currency()
        Dim cmd As New MySqlCommand
        Try
            dsFreight.dtCurrency.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the per-driver transport expense details for the range into dtDriverAccDetails.
    ''' </summary>
    Public Sub DriverAccountDetails()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtDriverAccDetails.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTransportExpensesDetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DAccounting.dtDriverAccDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The approve button's state only changes when the range is a single day. For a multi-day
    ''' range it keeps whatever state it had, which is why btnApprove_Click checks the dates again.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        If dtpfrom.Value.Date = dtpto.Value.Date Then
            If UserGroup = "Boss" Then
                btnApprove.Enabled = True
                btnApprove.Visible = True
            Else
                btnApprove.Enabled = False
                btnApprove.Visible = False
            End If
        End If

        report()
    End Sub
    Dim approved As Short = 0
    ''' <summary>
    ''' Pressing Enter in the from-date picker runs the same refresh as the button.
    ''' </summary>
    Private Sub dtpfrom_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpfrom.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnRefresh.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' The viewer's own refresh is routed through btnRefresh, so the tables are reloaded from the
    ''' database and the approve button state is re-evaluated.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        btnRefresh.PerformClick()
    End Sub

    Private Sub dtpfrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Closing the from-date picker resets the range to one day. For example, choosing the
            ' 5th in dtpfrom sets dtpto to the 5th as well, which makes approval available.
            dtpto.Value = dtpfrom.Value
        Catch

        End Try
    End Sub

    Private Sub dtpto_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' If the chosen to-date is earlier than the from-date, the from-date is pulled back to
            ' match it, so the range never runs backwards.
            If dtpto.Value < dtpfrom.Value Then dtpfrom.Value = dtpto.Value
        Catch

        End Try
    End Sub

    Private Sub btnApprove_Click(sender As Object, e As EventArgs) Handles btnApprove.Click
        ' Approval applies to one day only. For a multi-day range a click does nothing, even if
        ' the button is still visible.
        If dtpfrom.Value.Date = dtpto.Value.Date Then
            Dim cmd As New MySqlCommand
            Try
                DAccounting.dtApproveSummary.Clear()
                If mycon.connect = True Then
                    With cmd
                        .Connection = mycon._cn
                        .CommandText = "DailySummaryApproval"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                        ' Passes papproved as 1 along with the from-date, and whatever the
                        ' procedure returns is filled into dtApproveSummary.
                        .Parameters.AddWithValue("papproved", 1)

                    End With
                    MySqlDataAdapter1.SelectCommand = cmd
                End If
                MySqlDataAdapter1.Fill(DAccounting.dtApproveSummary)
                ' The whole report is rebuilt after approving, and seeApproved reloads
                ' dtApproveSummary so the rendered report reflects the new approval.
                report()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Approval")
            Finally
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Loads the approval state for the from-date only. For a multi-day range, this shows the
    ''' approval of the first day.
    ''' </summary>
    Private Sub seeApproved()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtApproveSummary.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectDailySummaryApproval"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DAccounting.dtApproveSummary)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
End Class
