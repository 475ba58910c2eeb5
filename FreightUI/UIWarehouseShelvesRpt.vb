' On load, fills dsWarehouse.dtShelves from the selectWarehouseShelves stored procedure, then
' refreshes ReportViewer1.
Imports MySql.Data.MySqlClient
Public Class UIWarehouseShelvesRpt

    Dim mycon As New LansaVex.conn
    Dim invid As Integer
    Dim pClientID As Integer
    Private Sub UIWarehouseShelvesRpt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fillPackageDetails()
        ReportViewer1.RefreshReport()
    End Sub
    Sub fillPackageDetails()
        Dim mysqlcom As New MySqlCommand
        ' Clearing first keeps a repeated load from adding the same shelves to the table again.
        dsWarehouse.dtShelves.Clear()
        Try
            ' When connect returns False, no query runs, no message is shown and the table stays
            ' empty.
            If mycon.connect Then
                With mysqlcom
                    .Connection = mycon._cn
                    .CommandText = "selectWarehouseShelves"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = mysqlcom
                MySqlDataAdapter1.Fill(dsWarehouse.dtShelves)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Warehouse Shelves", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The connection is set only after connect succeeds, so this check avoids calling
            ' Close on Nothing.
            If mysqlcom.Connection IsNot Nothing Then
                mysqlcom.Connection.Close()
            End If
            mysqlcom.Dispose()
        End Try
    End Sub
End Class
