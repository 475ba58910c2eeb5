' A form that, when Refresh is clicked, reloads company details and currency names into dsFreight
' and builds a one-row expense summary for the typed container in dsOtherExpenses, then redraws
' ReportViewer1. Each loader clears its target table, opens the connection through mycon, runs its
' command and closes the connection in Finally. Failures appear in a message box and leave the
' target table empty.
Imports MySql.Data.MySqlClient
Public Class UIExpensesManagement

    ''' <summary>
    ''' All three loaders share this helper; each calls connect and then uses its _cn connection.
    ''' </summary>
    Dim mycon As New LansaVex.conn

    Private Sub UIExpensesManagement_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            ' Clearing before connecting means a failed connect leaves the table empty rather than
            ' showing stale rows.
            dsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                ' The single MySqlDataAdapter1 is reused, so its SelectCommand is replaced on
                ' every load.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Connection is set only after connect succeeds, so this check avoids calling Close on
            ' Nothing when connect fails.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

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
                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Public Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            dsOtherExpenses.dtManageExpenses.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    ' The procedure returns its four totals as output parameters rather than a
                    ' result set, so ExecuteNonQuery is used and the row is built by hand.
                    .CommandText = "rptExpensesManagement"
                    .CommandType = CommandType.StoredProcedure

                    ' The container is sent as typed, but the stored row keeps an upper-cased
                    ' copy.
                    .Parameters.AddWithValue("pcontainernumber", txtContainer.Text)
                    .Parameters.Add("forwarder", MySqlDbType.String)
                    .Parameters("forwarder").Direction = ParameterDirection.Output

                    .Parameters.Add("totalexpenses", MySqlDbType.Decimal)
                    .Parameters("totalexpenses").Direction = ParameterDirection.Output

                    .Parameters.Add("forwarderdeposit", MySqlDbType.Decimal)
                    .Parameters("forwarderdeposit").Direction = ParameterDirection.Output

                    .Parameters.Add("totalclientinvoiced", MySqlDbType.Decimal)
                    .Parameters("totalclientinvoiced").Direction = ParameterDirection.Output


                    .ExecuteNonQuery()

                    Dim dr As DataRow = dsOtherExpenses.Tables("dtManageExpenses").NewRow
                    ' Null outputs become "" for forwarder and 0.0 for the amounts, so a container
                    ' with no data gives a row of "", 0, 0, 0.
                    dr("forwarder") = IIf(.Parameters("forwarder").Value Is DBNull.Value, "", .Parameters("forwarder").Value)
                    dr("totalexpenses") = IIf(.Parameters("totalexpenses").Value Is DBNull.Value, 0.0, .Parameters("totalexpenses").Value)
                    dr("forwarderdeposit") = IIf(.Parameters("forwarderdeposit").Value Is DBNull.Value, 0.0, .Parameters("forwarderdeposit").Value)
                    dr("totalclientinvoiced") = IIf(.Parameters("totalclientinvoiced").Value Is DBNull.Value, 0.0, .Parameters("totalclientinvoiced").Value)
                    dr("containernumber") = txtContainer.Text.ToUpper
                    ' Because the table is cleared first, it holds exactly one row after a
                    ' successful call.
                    dsOtherExpenses.dtManageExpenses.Rows.Add(dr)
                End With
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try


    End Sub
    ''' <summary>
    ''' All three tables are loaded before RefreshReport, so the report draws from fresh data.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        companydetails()
        currency()
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub
End Class
