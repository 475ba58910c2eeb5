' The report form fills the dtOutGoingPackageTag table in dsWarehouse from MySQL stored procedures
' through MySqlDataAdapter1 and then refreshes ReportViewer1. Load uses the all-packages fill,
' while the by-client fill passes pClientID. Both fills clear the table first and close the
' command's connection in Finally.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIWarehouseOutGoingPackagesRpt

    Dim mycon As New conn
    Dim pClientID As Integer
    Private Sub UIWarehouseOutGoingPackagesRpt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fillPackageDetails()

        ' The refresh runs after the fill so that the report renders the rows just loaded.
        ReportViewer1.RefreshReport()
    End Sub


    Public Sub fillPackageDetailsByClient()
        Dim mcom As New MySqlCommand
        ' Clearing happens before connecting, so a failed connect leaves an empty table rather
        ' than stale rows.
        dsWarehouse.dtOutGoingPackageTag.Clear()
        ' This method has no Catch, so errors reach the caller, unlike fillPackageDetails, which
        ' shows them.
        Try
            If mycon.connect Then
                With mcom
                    .Connection = mycon._cn
                    .CommandText = "SelectOutGoingPackagesByClientID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pClientID", pClientID)
                End With
                MySqlDataAdapter1.SelectCommand = mcom
                MySqlDataAdapter1.Fill(dsWarehouse.dtOutGoingPackageTag)
            End If
        Finally
            ' Connection is assigned only inside the connect branch, so it stays Nothing when
            ' connect returns false.
            If mcom.Connection IsNot Nothing Then
                mcom.Connection.Close()
            End If
            mcom.Dispose()
        End Try
    End Sub


    Public Sub fillPackageDetails()
        Dim mcom As New MySqlCommand
        dsWarehouse.dtOutGoingPackageTag.Clear()
        Try
            If mycon.connect Then
                With mcom
                    .Connection = mycon._cn
                    .CommandText = "SelectOutGoingPackages"
                    .CommandType = CommandType.StoredProcedure

                End With
                MySqlDataAdapter1.SelectCommand = mcom
                MySqlDataAdapter1.Fill(dsWarehouse.dtOutGoingPackageTag)
            End If
        Catch ex As Exception
            ' After an error the table stays cleared or only partly filled.
            MessageBox.Show(ex.Message)
        Finally
            If mcom.Connection IsNot Nothing Then
                mcom.Connection.Close()
            End If
            mcom.Dispose()
        End Try
    End Sub
End Class
