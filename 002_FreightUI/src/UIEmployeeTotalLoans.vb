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
            ' Cleared first so each reload replaces the rows instead of appending to them.
            dsPayRollStuff.dtEmployeeTotalLoan.Clear()

            If mycon.connect = True Then
                With xcm
                    .Connection = mycon._cn
                    .CommandText = "employeeLoanBalance"
                    .CommandType = CommandType.StoredProcedure
                End With

                MySqlDataAdapter1.SelectCommand = xcm

            End If
            ' Errors here are caught and ignored, so the report may show no rows or only some.
            MySqlDataAdapter1.Fill(dsPayRollStuff.dtEmployeeTotalLoan)
        Catch ex As Exception

        Finally
            If xcm.Connection IsNot Nothing Then
                xcm.Connection.Close()
            End If
            xcm.Dispose()
        End Try


    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
' Reloads the data before the viewer redraws, since the refresh is not cancelled.
loadLoan()
    End Sub
End Class
