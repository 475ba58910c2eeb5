' Shows pending freight documents in a report viewer, either for all clients or for the one chosen
' in the combo. Load only fills the combo, so the report table stays empty until a client is
' selected or Refresh is clicked. Both fill methods clear and refill the same dataset table, so
' the last one called decides what the report shows. ClID carries the selected client id from the
' selection handler into the by-client query.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIFreightPendingDocuments

    Dim mycon As New conn
    ''' <summary>
    ''' Set only by the selection handler and 0 until a client is picked.
    ''' </summary>
    Dim ClID As Integer

    Private Sub UIFreightPendingDocuments_Load(sender As Object, e As EventArgs) Handles Me.Load
        loadClients()
    End Sub
    Private Sub loadClients()
        Dim myli As New loadsticombos
        myli.loadclients(cboDate)
    End Sub
    Public Sub fillFreightDetailsDT()

        Dim mycmd As New MySqlCommand
        Try
            DsFreight.dtPendingDocuments.Clear()
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectPendingDocuments"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(DsFreight.dtPendingDocuments)
            End If
        Catch ex As Exception
            MessageBox.Show("Pending documents could not be loaded: " & ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then
                mycmd.Connection.Close()
            End If
            mycmd.Dispose()
        End Try

    End Sub
    Public Sub fillFreightDetailsDTByClient()

        Dim mycmd As New MySqlCommand
        Try
            DsFreight.dtPendingDocuments.Clear()
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectPendingDocumentsByClients"
                    .CommandType = CommandType.StoredProcedure
                    ' Bound from ClID at call time, so the selection handler must set ClID before
                    ' calling this.
                    .Parameters.AddWithValue("pClientID", ClID)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(DsFreight.dtPendingDocuments)
            End If
        Catch ex As Exception
            MessageBox.Show("Pending documents could not be loaded: " & ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then
                mycmd.Connection.Close()
            End If
            mycmd.Dispose()
        End Try

    End Sub

    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged
        Try
            ' DirectCast fails if the item is Nothing or not a client. The empty Catch drops that
            ' and any other error, so the report keeps its previous data.
            ClID = DirectCast(cboDate.SelectedItem, client).clientid
            fillFreightDetailsDTByClient()
            ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads every client's pending documents, whatever the combo currently shows.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        fillFreightDetailsDT()
        ReportViewer1.RefreshReport()
    End Sub
End Class
