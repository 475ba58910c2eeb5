' Fills two tables of the form's dataset from two database views, then refreshes two report
' viewers, refreshing only after both fills have run. Both loads reuse the same command field and
' data adapter, one after the other, and each closes its connection in its Finally block.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIAllVehicleDetails
    Private _cm As MySqlCommand = New MySqlCommand
    Dim mycon As conn = New conn

    Private Sub UIAllVehicleDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call VEHICLEList()
        Call StaffList()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub

    Private Sub VEHICLEList()
        Try
            ' Clearing first keeps rows from an earlier fill from staying beside the new ones; if
            ' connect returns False the table is left empty with no message.
            dsContainers.dtVehicledetails.Clear()
            If mycon.connect() = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "select * FROM vwcompanycars"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(dsContainers.dtVehicledetails)
            End If


        Catch ex As Exception
            ' The error is shown and swallowed, so loading carries on to the next list and the
            ' report refresh.
            MessageBox.Show(ex.Message)
        Finally
            ' This runs on success and on failure, so the connection is closed either way.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub

    Private Sub StaffList()
        Try
            dsContainers.dtVehicledetailsStaff.Clear()
            If mycon.connect() = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "select * FROM vwcompanycarsdetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(dsContainers.dtVehicledetailsStaff)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub

End Class
