' Fills two dataset tables for a warehouse-package report: company details at load, and the rows
' of vwWarehousePackages sorted by client name at load and on every refresh. Both loaders use the
' same MySqlDataAdapter1 and swap its SelectCommand, so each fill must finish before the next one
' starts. Load runs companydetails first, then TotalExports, then redraws the report.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIWarehousePackages
    Dim mycon As New conn

    Private Sub UIWarehousePackages_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        companydetails()
        TotalExports()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub TotalExports()
        Dim sqlcmd As New MySqlCommand
        ' Clearing before the fill keeps each refresh from adding a second copy of the package
        ' rows.
        DsWarehouse.dtWarehousePackages.Clear()
        Try
            If mycon.connect Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "Select * from vwWarehousePackages order by clientname asc"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
                MySqlDataAdapter1.Fill(DsWarehouse.dtWarehousePackages)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If sqlcmd.Connection IsNot Nothing Then
                sqlcmd.Connection.Close()
            End If
            sqlcmd.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Dim sqlcmd As New MySqlCommand
        Try
            If mycon.connect Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
                ' dtCompanyDetails is not cleared here and is filled only at load, because the
                ' refresh handler reloads only the package rows.
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If sqlcmd.Connection IsNot Nothing Then
                sqlcmd.Connection.Close()
            End If
            sqlcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' A refresh reloads only the packages, so company details stay as they were loaded when the
    ''' form opened.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        TotalExports()
        ReportViewer1.RefreshReport()
    End Sub


End Class
