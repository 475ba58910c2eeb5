' Builds a daily-summary report for the date range chosen in the two pickers, filling several
' typed DataSet tables from MySQL stored procedures and a currency query before refreshing
' ReportViewer1. The report method fixes the call order: each loader clears its table, binds a new
' command to the shared connection and adapter, and fills. Most loaders pass the same two
' parameters, pdate from dtpfrom and pdate1 from dtpto, both cut to the date part. Approval is
' offered only for single-day ranges; the approve handler writes a flag and then reruns the whole
' report, so the approval table is read back.
Imports MySql.Data.MySqlClient

Imports LansaVex
Public Class UIDailySum
    ''' <summary>
    ''' One connection wrapper is shared by every loader; each calls connect and then uses
    ''' mycon._cn, and most close that connection in their Finally block.
    ''' </summary>
    Private mycon As New conn
    Private approved As Short = 0
    Private Sub UIDailySum_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
    ''' <summary>
    ''' Every table is filled before RefreshReport so the viewer draws from current data. The fills
    ''' reuse MySqlDataAdapter1 one at a time, each replacing its SelectCommand, so they must stay
    ''' sequential.
    ''' </summary>
    Private Sub report()
        Dates()
        cashfloat()

        fillDT()
        fillDTEmpAcc()
        currency()

        seeApproved()
        customeAccountDetails()
        DriverAccountDetails()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Reads four decimal totals from output parameters of selectpettycashfloat rather than from a
    ''' result set, and stores them as a single row in dtCashFloat.
    ''' </summary>
    Sub cashfloat()
        dsOtherExpenses.dtCashFloat.Clear()
        Dim cmd As New MySqlCommand()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectpettycashfloat"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)

                    .Parameters.Add("cashfloat", MySqlDbType.Decimal)
                    .Parameters("cashfloat").Direction = ParameterDirection.Output
                    .Parameters.Add("mybalanceBF", MySqlDbType.Decimal)
                    .Parameters("mybalanceBF").Direction = ParameterDirection.Output

                    .Parameters.Add("customerAccount", MySqlDbType.Decimal)
                    .Parameters("customerAccount").Direction = ParameterDirection.Output
                    .Parameters.Add("transportAccount", MySqlDbType.Decimal)
                    .Parameters("transportAccount").Direction = ParameterDirection.Output
                    ' ExecuteNonQuery fills the output parameters; their values are read only
                    ' after it returns.
                    .ExecuteNonQuery()

                    Dim dr As DataRow = dsOtherExpenses.Tables("dtCashFloat").NewRow
                    ' A NULL output becomes 0.0, so the row always holds numbers. For example, if
                    ' the procedure leaves customerAccount NULL, that column is stored as 0.0
                    ' while the others keep their values.
                    dr.Item("cashfloat") = IIf(.Parameters("cashfloat").Value Is DBNull.Value, 0.0, .Parameters("cashfloat").Value)
                    dr.Item("balanceBF") = IIf(.Parameters("mybalanceBF").Value Is DBNull.Value, 0.0, .Parameters("mybalanceBF").Value)
                    dr.Item("customerAccount") = IIf(.Parameters("customerAccount").Value Is DBNull.Value, 0.0, .Parameters("customerAccount").Value)
                    dr.Item("transportAccount") = IIf(.Parameters("transportAccount").Value Is DBNull.Value, 0.0, .Parameters("transportAccount").Value)
                    dsOtherExpenses.dtCashFloat.Rows.Add(dr)
                End With
            End If
        Catch ex As Exception
            ' Any database error is shown to the user, and dtCashFloat stays empty because it was
            ' cleared first.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads dtDailySummary for the range. Errors are caught with no message, leaving the table
    ''' empty.
    ''' </summary>
    Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtDailySummary.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectDailySummary"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DAccounting.dtDailySummary)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern as fillDT, but it calls selectDailySummaryEmpAcc and fills a table in
    ''' dsOtherExpenses.
    ''' </summary>
    Sub fillDTEmpAcc()
        Dim cmd As New MySqlCommand
        Try
            dsOtherExpenses.dtDailySummaryEmpAcc.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectDailySummaryEmpAcc"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsOtherExpenses.dtDailySummaryEmpAcc)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Writes one row to dtDate with the start and end dates, so the report has the chosen range as
    ''' data.
    ''' </summary>
    Sub Dates()
        Try
            DAccounting.dtDate.Clear()
            Dim col1 As DataColumn = DAccounting.Tables("dtDate").Columns(0)
            Dim dr As DataRow = DAccounting.Tables("dtDate").NewRow
            dr.Item("date") = dtpfrom.Value.Date
            dr.Item("date1") = dtpto.Value.Date
            DAccounting.dtDate.Rows.Add(dr)


        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Loads every currency name with a plain SQL text command. It is the only loader that takes no
    ''' date parameters.
    ''' </summary>
    Sub currency()
        Dim cmd As New MySqlCommand
        Try
            dsFreight.dtCurrency.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Loads customer account details for the range into dtCustomerAccDetails.
    ''' </summary>
    Sub customeAccountDetails()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtCustomerAccDetails.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectcustomerdailysummarydetails"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DAccounting.dtCustomerAccDetails)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Loads driver account details for the range into dtDriverAccDetails.
    ''' </summary>
    Sub DriverAccountDetails()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtDriverAccDetails.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectdriverdailysummarydetails"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DAccounting.dtDriverAccDetails)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' True when checkPettyCashDay returns a count above zero for the start date; zero or less
    ''' gives False.
    ''' </summary>
    Private Function checkDate() As Boolean
        Dim ds As New LansaVex.daystartamount(Nothing, Nothing, Nothing, "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim s As Integer = 0
        s = ds.checkPettyCashDay(dtpfrom.Value.Date)

        If s > 0 Then
            Return True
        Else : Return False
        End If

    End Function
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Approval applies to one day only, so the button's state is set only when both pickers
        ' show the same date. Within that case it is shown and enabled only when UserGroup is
        ' "Boss".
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
    ''' <summary>
    ''' Pressing Enter in the start picker runs the same path as the Refresh button.
    ''' </summary>
    Private Sub dtpfrom_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpfrom.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnRefresh.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' The viewer's own refresh is routed through btnRefresh, so data is reloaded and the approve
    ''' button is re-evaluated before drawing.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        btnRefresh.PerformClick()
    End Sub

    ''' <summary>
    ''' Choosing a start date also moves the end date to it, resetting the range to one day. For
    ''' example, picking 5 in dtpfrom while dtpto shows 9 sets dtpto to 5.
    ''' </summary>
    Private Sub dtpfrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            dtpto.Value = dtpfrom.Value
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Keeps the start no later than the end: if dtpto is closed on a date before dtpfrom, dtpfrom
    ''' is pulled back to match.
    ''' </summary>
    Private Sub dtpto_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnApprove_Click(sender As Object, e As EventArgs) Handles btnApprove.Click
        ' The same single-day test as in btnRefresh_Click guards the write, so a click with a
        ' multi-day range does nothing.
        If dtpfrom.Value.Date = dtpto.Value.Date Then
            Dim cmd As New MySqlCommand
            Try
                DAccounting.dtApproveSummary.Clear()
                If mycon.connect Then
                    With cmd
                        .Connection = mycon._cn
                        .CommandText = "DailySummaryApproval"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                        ' Approval is sent as papproved = 1 for the start date only, through the
                        ' adapter, so any rows the procedure returns land in dtApproveSummary.
                        .Parameters.AddWithValue("papproved", 1)
                    End With
                    MySqlDataAdapter1.SelectCommand = cmd
                End If
                MySqlDataAdapter1.Fill(DAccounting.dtApproveSummary)

                ' report runs seeApproved, which clears and refills dtApproveSummary, so the
                ' report shows the stored approval state.
                report()

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Approval")
                ' On failure the message is shown and the report is not rerun; Finally still
                ' closes the connection.
                Exit Sub
            Finally
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Reads the approval record for the start date alone, ignoring dtpto, and fills
    ''' dtApproveSummary for the report.
    ''' </summary>
    Private Sub seeApproved()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtApproveSummary.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectDailySummaryApproval"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)


                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DAccounting.dtApproveSummary)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
End Class
