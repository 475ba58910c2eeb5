Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIFreightTrialBalance

    ''' <summary>
    ''' Shared connection helper; each loader takes its _cn and closes it in Finally.
    ''' </summary>
    Dim mycon As New conn

    Private Sub UITrialBalance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        report()
    End Sub
    ''' <summary>
    ''' Reloads dtAccountingPeriod from the SelectAccountPeriod stored procedure, clearing the table
    ''' first so rows never pile up across refreshes.
    ''' </summary>
    Sub AccountingPeriod()
        Dim cmd As New MySqlCommand

        ' The empty Catch swallows any exception, leaving the table cleared or partly filled.
        Try
            DsReports.dtAccountingPeriod.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectAccountPeriod"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DsReports.dtAccountingPeriod)


        Catch ex As Exception

        Finally
            ' Closes the connection that mycon supplied, so the next loader's connect call starts
            ' from a closed connection.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as AccountingPeriod, but it fills dtTrialBalance via trialBalanceFreight and
    ''' replaces the SelectCommand of the shared MySqlDataAdapter1.
    ''' </summary>
    Sub loadTrialBalance()
        Dim cmd As New MySqlCommand


        Try
            DsReports.dtTrialBalance.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "trialBalanceFreight"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DsReports.dtTrialBalance)


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills both tables before RefreshReport, so the viewer draws period and balances from one
    ''' pass.
    ''' </summary>
    Private Sub report()
        AccountingPeriod()
        loadTrialBalance()


        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Reloads data whenever the viewer raises its refresh event.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub
End Class
