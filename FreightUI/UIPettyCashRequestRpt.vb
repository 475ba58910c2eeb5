' Builds a petty cash request report for a date range chosen on two date pickers, and can mark a
' single day's summary as approved. The Refresh button, Enter in the start picker and the viewer's
' own refresh all lead to report. That routine writes the range into dtDate, loads request rows
' through a stored procedure and redraws ReportViewer1. Each database routine gets its connection
' from mycon and uses the form's single MySqlDataAdapter1, then closes the connection in Finally.
' The CloseUp handlers of the two pickers keep the start date from passing the end date.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIPettyCashRequestRpt
    ''' <summary>
    ''' Every routine calls connect on this helper and builds its command only when that returns
    ''' True, taking _cn as the command's connection.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Dim approved As Int16 = 0
    Private Sub UIDailySum_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Order matters here: dtDate must hold the range and dtPettyCashRequest must be reloaded
    ''' before RefreshReport, so the viewer draws the new rows instead of the previous ones.
    ''' </summary>
    Private Sub report()
        Dates()
        fillDT()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Reads four totals for the range as output parameters of selectpettycashfloat and stores them
    ''' as the single row of dtCashFloat. The table is cleared first, so repeated runs never stack
    ''' rows.
    ''' </summary>
    Sub cashfloat()
        Me.dsOtherExpenses.dtCashFloat.Clear()
        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectpettycashfloat"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)
                    .Parameters.Add("cashfloat", MySqlDbType.Decimal)
                    .Parameters("cashfloat").Direction = ParameterDirection.Output
                    .Parameters.Add("mybalanceBF", MySqlDbType.Decimal)
                    .Parameters("mybalanceBF").Direction = ParameterDirection.Output
                    .Parameters.Add("customerAccount", MySqlDbType.Decimal)
                    .Parameters("customerAccount").Direction = ParameterDirection.Output
                    .Parameters.Add("transportAccount", MySqlDbType.Decimal)
                    .Parameters("transportAccount").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim newrow As DataRow = Me.dsOtherExpenses.Tables("dtCashFloat").NewRow()
                    ' IIf turns a database null into 0.0, so a range with no float gives zeros
                    ' instead of DBNull. For example, a null mybalanceBF output gives balanceBF =
                    ' 0.0; note that the output name differs from the column name.
                    newrow.Item("cashfloat") = IIf(.Parameters("cashfloat").Value Is DBNull.Value, 0.0, .Parameters("cashfloat").Value)
                    newrow.Item("balanceBF") = IIf(.Parameters("mybalanceBF").Value Is DBNull.Value, 0.0, .Parameters("mybalanceBF").Value)
                    newrow.Item("customerAccount") = IIf(.Parameters("customerAccount").Value Is DBNull.Value, 0.0, .Parameters("customerAccount").Value)
                    newrow.Item("transportAccount") = IIf(.Parameters("transportAccount").Value Is DBNull.Value, 0.0, .Parameters("transportAccount").Value)
                    Me.dsOtherExpenses.dtCashFloat.Rows.Add(newrow)
                End With
            End If
        Catch ex As Exception
            ' A failure in ExecuteNonQuery lands here before any row is added, so dtCashFloat
            ' stays empty and the message is shown to the user.
            MsgBox(ex.Message)
        Finally
            ' This runs whether the query succeeded or threw; Connection is still Nothing when
            ' connect returned False, which is why it is checked.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Clearing happens before the connect check, so if connect fails the report shows an empty
    ''' request table rather than rows from the previous range.
    ''' </summary>
    Sub fillDT()
        Dim mycmd As New MySqlCommand
        Try
            Me.dsOtherExpenses.dtPettyCashRequest.Clear()
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "SelectPettyCashRequestsReport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpfrom.Value.Date)
                End With
                ' All routines share one adapter and each swaps in its own SelectCommand before
                ' its Fill.
                MySqlDataAdapter1.SelectCommand = (mycmd)
                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtPettyCashRequest)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads employee account rows for the range into dtDailySummaryEmpAcc; errors are caught
    ''' silently, with no message shown.
    ''' </summary>
    Sub fillDTEmpAcc()
        Dim mycmd As New MySqlCommand
        Try
            Me.dsOtherExpenses.dtDailySummaryEmpAcc.Clear()
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectDailySummaryEmpAcc"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = (mycmd)
            End If
            MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtDailySummaryEmpAcc)
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Keeps the chosen range as exactly one row in dtDate, with date from dtpfrom and date1 from
    ''' dtpto, so the report receives the range as data; any error is ignored.
    ''' </summary>
    Sub Dates()
        Try
            Me.DAccounting.dtDate.Clear()
            Dim d As DataColumn = Me.DAccounting.Tables("dtDate").Columns(0)
            Dim newrowz As DataRow = Me.DAccounting.Tables("dtDate").NewRow()
            newrowz.Item("date") = Me.dtpfrom.Value.Date
            newrowz.Item("date1") = Me.dtpto.Value.Date
            Me.DAccounting.dtDate.Rows.Add(newrowz)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Loads currency names into dsFreight.dtCurrency with a plain text query; unlike the other
    ''' loaders, this table is not cleared before Fill.
    ''' </summary>
    Sub currency()
        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = (mycmd)
            End If
            MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)

        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads per-customer details for the range into dtCustomerAccDetails after clearing it; errors
    ''' are caught silently.
    ''' </summary>
    Sub customeAccountDetails()
        Dim mycmd As New MySqlCommand
        Try
            Me.DAccounting.dtCustomerAccDetails.Clear()
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectcustomerdailysummarydetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = (mycmd)
            End If
            MySqlDataAdapter1.Fill(Me.DAccounting.dtCustomerAccDetails)
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the customer loader, filling dtDriverAccDetails from
    ''' selectdriverdailysummarydetails for the range.
    ''' </summary>
    Sub DriverAccountDetails()
        Dim mycmd As New MySqlCommand
        Try
            Me.DAccounting.dtDriverAccDetails.Clear()
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectdriverdailysummarydetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = (mycmd)
            End If
            MySqlDataAdapter1.Fill(Me.DAccounting.dtDriverAccDetails)
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Creates a daystartamount with zero, empty and minimum-date values and uses it only to call
    ''' checkPettyCashDay for the start date. A positive count gives True; zero or a negative result
    ''' gives False.
    ''' </summary>
    Private Function checkDate() As Boolean
        Dim oday As New daystartamount(Decimal.Zero, Date.MinValue, Date.MinValue, "", "", "", Nothing, 0, Decimal.Zero, Decimal.Zero, Nothing)
        Dim rec As Integer = 0
        rec = oday.checkPettyCashDay(dtpfrom.Value.Date)
        If rec > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        report()
    End Sub

    ''' <summary>
    ''' Pressing Enter in the start picker takes the same path as clicking Refresh.
    ''' </summary>
    Private Sub dtpfrom_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpfrom.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnRefresh.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Sends the viewer's own refresh through btnRefresh, so the data tables are reloaded before
    ''' the report is redrawn.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        Me.btnRefresh.PerformClick()
    End Sub

    ''' <summary>
    ''' Choosing a start date also moves the end date to it, collapsing the range to one day; a
    ''' wider range needs the end date to be picked afterwards.
    ''' </summary>
    Private Sub dtpfrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            dtpto.Value = dtpfrom.Value
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' If the chosen end falls before the start, the start is moved down to match, so the start
    ''' never lies after the end; the comparison uses the full Value, time included.
    ''' </summary>
    Private Sub dtpto_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Approval runs only when both pickers show the same calendar day; for a wider range the click
    ''' does nothing. It calls DailySummaryApproval for that day with papproved = 1, loads any
    ''' returned rows into dtApproveSummary and then rebuilds the report.
    ''' </summary>
    Private Sub btnApprove_Click(sender As Object, e As EventArgs) Handles btnApprove.Click
        If dtpfrom.Value.Date = dtpto.Value.Date Then
            Dim mycmd As New MySqlCommand
            Try
                Me.DAccounting.dtApproveSummary.Clear()
                If mycon.connect = True Then
                    With mycmd
                        .Connection = mycon._cn
                        .CommandText = "DailySummaryApproval"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                        .Parameters.AddWithValue("papproved", 1)
                    End With
                    MySqlDataAdapter1.SelectCommand = (mycmd)
                End If
                MySqlDataAdapter1.Fill(Me.DAccounting.dtApproveSummary)
                report()
            Catch ex As Exception
                ' Errors appear in a box titled Approval, and report is skipped because the
                ' exception jumps past that call.
                MsgBox(ex.Message, MsgBoxStyle.Information, "Approval")
            Finally
                If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
                mycmd.Dispose()
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Reads the approval rows for the start date into dtApproveSummary, replacing its earlier
    ''' contents; errors are caught silently.
    ''' </summary>
    Private Sub seeApproved()
        Dim mycmd As New MySqlCommand
        Try
            Me.DAccounting.dtApproveSummary.Clear()
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "SelectDailySummaryApproval"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = (mycmd)
            End If
            MySqlDataAdapter1.Fill(Me.DAccounting.dtApproveSummary)

        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

End Class
