' Builds a report of client job profit and loss for a chosen date range and client, shown in
' ReportViewer1. The two date pickers and the client combo feed the parameters of several MySQL
' stored procedures and a currency query, whose results fill typed DataSet tables the report
' reads. Every query method reuses the shared mycon connection and the single MySqlDataAdapter1,
' so each one sets its own SelectCommand before Fill. The refresh button reloads only the profit
' and loss table, while report() rebuilds every table in a fixed order and then redraws the
' viewer.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports ComponentFactory.Krypton.Toolkit
Imports LansaVex

Public Class UIClientJobsProfitLoss
    Dim mycon As New conn
    Dim approved As Short = 0
    ''' <summary>
    ''' Untyped holder for the selected client's id, passed as pClientId by fillDT; it stays Nothing
    ''' until the client combo reports a selection.
    ''' </summary>
    Dim clientId

    Private Sub UIDailySum_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Fills cboClient with client objects, which cboClient_SelectedIndexChanged later casts
        ' back to client to read clientid.
        Dim loadsticombo As New loadsticombos
        loadsticombo.loadclients(cboClient)
    End Sub

    ''' <summary>
    ''' Rebuilds every dataset table the report uses for the current pickers and then redraws the
    ''' viewer, so all tables must be filled before RefreshReport runs.
    ''' </summary>
    Private Sub report()
        'dates
        Dates()
        cashfloat()
        fillDT()
        fillDTEmpAcc()
        currency()
        seeApproved()
        customeAccountDetails()
        DriverAccountDetails()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Sub cashfloat()
        ' Cleared first so the table holds exactly the one summary row added below for the current
        ' range.
        Me.dsOtherExpenses.dtCashFloat.Clear()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect() Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectpettycashfloat"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)

                    'output parameter
                    .Parameters.Add("cashfloat", MySqlDbType.Decimal)
                    .Parameters("cashfloat").Direction = ParameterDirection.Output

                    .Parameters.Add("mybalanceBF", MySqlDbType.Decimal)
                    .Parameters("mybalanceBF").Direction = ParameterDirection.Output

                    .Parameters.Add("customerAccount", MySqlDbType.Decimal)
                    .Parameters("customerAccount").Direction = ParameterDirection.Output

                    .Parameters.Add("transportAccount", MySqlDbType.Decimal)
                    .Parameters("transportAccount").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()

                    Dim dr As DataRow
                    dr = Me.dsOtherExpenses.Tables("dtCashFloat").NewRow
                    ' A database NULL becomes 0.0, so a range with no petty cash activity still
                    ' yields a row of zeros instead of DBNull. For example, a NULL cashfloat with
                    ' a balanceBF of 150 gives a row of 0.0 and 150.
                    dr("cashfloat") = IIf(.Parameters("cashfloat").Value Is DBNull.Value, 0.0, .Parameters("cashfloat").Value)
                    dr("balanceBF") = IIf(.Parameters("mybalanceBF").Value Is DBNull.Value, 0.0, .Parameters("mybalanceBF").Value)
                    dr("customerAccount") = IIf(.Parameters("customerAccount").Value Is DBNull.Value, 0.0, .Parameters("customerAccount").Value)
                    dr("transportAccount") = IIf(.Parameters("transportAccount").Value Is DBNull.Value, 0.0, .Parameters("transportAccount").Value)
                    Me.dsOtherExpenses.dtCashFloat.Rows.Add(dr)

                End With

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the main profit and loss rows for the date range and the selected client; it is the
    ''' only query the refresh button reruns.
    ''' </summary>
    Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            Me.DsSolutionReport.dtClientJobsProfitLoss.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "GetClientJobsProfitLossByCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", Me.dtpto.Value.Date)
                    ' clientId comes straight from the combo selection, so the result depends on a
                    ' client having been picked first.
                    .Parameters.AddWithValue("pClientId", clientId)
                End With

                ' The shared adapter is pointed at this command just before Fill, because the
                ' other query methods reassign SelectCommand for their own tables.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsSolutionReport.dtClientJobsProfitLoss)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the shared connection here means the next query method calls mycon.connect
            ' again before running its own command.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads employee account lines for the range into dsOtherExpenses; errors are swallowed,
    ''' leaving the table empty rather than interrupting the rest of report().
    ''' </summary>
    Sub fillDTEmpAcc()
        Dim cmd As New MySqlCommand
        Try
            Me.dsOtherExpenses.dtDailySummaryEmpAcc.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectDailySummaryEmpAcc"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtDailySummaryEmpAcc)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Stores the chosen range as a single row so the report can print the dates it covers.
    ''' </summary>
    Public Sub Dates()
        'For daily summary report
        Try
            Me.DAccounting.dtDate.Clear()
            Dim d As DataColumn = Me.DAccounting.Tables("dtDate").Columns(0)
            Dim dr As DataRow
            dr = Me.DAccounting.Tables("dtDate").NewRow
            dr("date") = Me.dtpfrom.Value.Date
            dr("date1") = Me.dtpto.Value.Date
            Me.DAccounting.dtDate.Rows.Add(dr)
        Catch ex As Exception
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Reads the currency names into dsFreight.dtCurrency with a plain text query that has no
    ''' parameters.
    ''' </summary>
    Public Sub currency()

        Dim cmd As New MySqlCommand
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills customer account details for the range; it follows the same clear, connect, set
    ''' command, Fill and close pattern as the driver details method below.
    ''' </summary>
    Public Sub customeAccountDetails()

        Dim cmd As New MySqlCommand
        Try
            Me.DAccounting.dtCustomerAccDetails.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectcustomerdailysummarydetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.DAccounting.dtCustomerAccDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    Public Sub DriverAccountDetails()

        Dim cmd As New MySqlCommand
        Try
            Me.DAccounting.dtDriverAccDetails.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectdriverdailysummarydetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.DAccounting.dtDriverAccDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Asks daystartamount whether a petty cash day is recorded for the From date and returns True
    ''' only when the count it returns is above zero; the constructor arguments are just
    ''' placeholders for the call.
    ''' </summary>
    Private Function checkDate() As Boolean
        Dim dayStart As New daystartamount(Decimal.Zero, Date.MinValue, Date.MinValue, "", "", "", Nothing, 0, Decimal.Zero, Decimal.Zero, Nothing)
        Dim check As Integer = 0
        check = dayStart.checkPettyCashDay(Me.dtpfrom.Value.Date)

        If check > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Only the profit and loss table is reloaded here, so the other tables keep whatever
        ' report() last put in them.
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub dtpfrom_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpfrom.KeyUp
        ' Pressing Enter in the From picker runs the same path as clicking Refresh.
        If e.KeyCode = Keys.Enter Then
            btnRefresh.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Sends the viewer's own refresh through btnRefresh, so both paths reload data through fillDT
    ''' before redrawing.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        btnRefresh.PerformClick()
    End Sub

    Private Sub dtpfrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Closing the From picker collapses the range to a single day, for example choosing
            ' the 5th sets To to the 5th as well.
            Me.dtpto.Value = Me.dtpfrom.Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpto_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' Keeps From no later than To, for example From on the 10th and To set to the 8th
            ' moves From back to the 8th.
            If Me.dtpto.Value < Me.dtpfrom.Value Then
                Me.dtpfrom.Value = Me.dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Approval runs only when From and To fall on the same date, since the procedure takes one
    ''' pdate and a papproved flag of 1; after the call, report() reloads every table.
    ''' </summary>
    Private Sub btnApprove_Click(sender As Object, e As EventArgs)
        If Me.dtpfrom.Value.Date = Me.dtpto.Value.Date Then
            Dim cmd As New MySqlCommand
            Try
                Me.DAccounting.dtApproveSummary.Clear()
                If mycon.connect() Then
                    With cmd
                        .Connection = mycon._cn
                        .CommandText = "DailySummaryApproval"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                        .Parameters.AddWithValue("papproved", 1)
                    End With
                    MySqlDataAdapter1.SelectCommand = cmd
                End If
                MySqlDataAdapter1.Fill(Me.DAccounting.dtApproveSummary)
                report()
            Catch ex As Exception
                ' Approval failures are shown with an Approval caption, and report() is not run in
                ' that case because the exception skips it.
                MsgBox(ex.Message, MsgBoxStyle.Information, "Approval")
            Finally
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Reads the approval state for the From date into dtApproveSummary, which report() uses so the
    ''' viewer can show whether that day was approved.
    ''' </summary>
    Private Sub seeApproved()
        Dim cmd As New MySqlCommand
        Try
            Me.DAccounting.dtApproveSummary.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectDailySummaryApproval"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.DAccounting.dtApproveSummary)

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        ' The combo items are client objects, so the selection is cast back to read its clientid
        ' for the next fillDT.
        clientId = CType(cboClient.SelectedItem, client).clientid
    End Sub
End Class
