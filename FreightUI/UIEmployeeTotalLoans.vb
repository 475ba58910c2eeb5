' Loads employee loan balances from the employeeLoanBalance stored procedure into the report's
' dataset table, both when the form opens and on every report refresh.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIEmployeeTotalLoans
    Dim mycon As New conn
    Private Sub UIEmployeeTotalLoans_Load(sender As Object, e As EventArgs) Handles MyBase.Load
loadLoan()
ReportViewer1.RefreshReport()

        
    End Sub
    Sub loadLoan()
        Dim xcm As New MySqlCommand
        Try
            ' Clearing first means rows from an earlier load are not added again when the adapter
            ' fills the same table.
            dsPayRollStuff.dtEmployeeTotalLoan.Clear()

            ' If the connection is not made, nothing is filled and no message appears, so the
            ' report shows an empty table.
            If mycon.connect = True Then
                With xcm
                    .Connection = mycon._cn
                    .CommandText = "employeeLoanBalance"
                    .CommandType = CommandType.StoredProcedure
                End With

                MySqlDataAdapter1.SelectCommand = xcm

                ' Errors here are caught and shown to the user, so an empty or partial report is not silent.
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtEmployeeTotalLoan)
            End If
        Catch ex As Exception
            MsgBox("Unable to load employee loan balances: " & ex.Message, MsgBoxStyle.Exclamation)

        Finally
            ' A connection is assigned only after a successful connect, so this check skips
            ' closing when there is none.
            If xcm.Connection IsNot Nothing Then
                xcm.Connection.Close()
            End If
            xcm.Dispose()
        End Try


    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
' Each refresh runs the procedure again, so the report shows the balances as they are now.
loadLoan()
    End Sub
End Class
