' Fills the dataset's outstanding-deposits table from a MySQL stored procedure and shows it in the
' report viewer, reloading when the form opens and whenever the viewer refreshes.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIOutstandingContainerDeposit
    Dim _cm As New MySqlCommand
    Dim mycon As New conn
    Private Sub UIOutstandingContainerDeposit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call fillDT()
        ReportViewer1.RefreshReport()
    End Sub
    Sub fillDT()
        Try
            ' Clearing first makes a reload replace rows instead of appending them, and a failed
            ' connection leaves the table empty.
            Me.DsFreight.dtOutStandingDeposits.Clear()

            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectOutstandingContainerDeposits"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(Me.DsFreight.dtOutStandingDeposits)
            End If
        Catch ex As Exception
            MsgBox("The outstanding container deposits could not be loaded." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
        Finally
            ' This runs after both success and failure, so the connection is closed even when the
            ' fill throws.
            If _cm.Connection IsNot Nothing Then
                _cm.Connection.Close()
            End If
            _cm.Dispose()
        End Try
    End Sub

    Private Sub ReportViewer1_ReportRefresh(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' Refetching before RefreshReport makes the viewer's own refresh show current database
        ' rows.
        Call fillDT()
        ReportViewer1.RefreshReport()
    End Sub
End Class
