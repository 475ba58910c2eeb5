' Runs the SelectAllTemporaryJobs stored procedure into DsFreight.dtFreight and redraws
' ReportViewer1 from that table, both when the form loads and whenever the viewer raises its
' refresh event. fillDT clears the table first, so each refresh replaces the rows rather than
' appending to them.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UITemporaryJobs
    Dim mycon As New conn

    Private Sub UITemporaryJobs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub


    Public Sub fillDT()
        Dim sqlcmd As New MySqlCommand
        Try
            DsFreight.dtFreight.Clear()
            ' If connect returns False, nothing is filled, so the report shows an empty table
            ' after the Clear.
            If mycon.connect Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "SelectAllTemporaryJobs"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
                MySqlDataAdapter1.Fill(DsFreight.dtFreight)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The connection is closed after every attempt, whether it succeeded or failed, so
            ' each later call to fillDT must open it again through connect.
            If sqlcmd.Connection IsNot Nothing Then
                sqlcmd.Connection.Close()
            End If
            sqlcmd.Dispose()
        End Try
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub
End Class
