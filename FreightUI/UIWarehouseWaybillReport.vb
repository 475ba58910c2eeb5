' Loads one warehouse waybill into typed dataset tables that feed ReportViewer1, and logs an event
' whenever the viewer prints it. On form load, report() runs three loaders in turn: company
' details, the waybill header and its outgoing packages. Each loader builds its own command,
' reuses the connection handed out by mycon and the shared MySqlDataAdapter1, and closes the
' connection in Finally. The waybill ID comes only from the parameterized constructor and is
' passed to every stored procedure.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIWarehouseWaybillReport

    Dim mycon As New conn
    ''' <summary>
    ''' Set only by the parameterized constructor. With the parameterless one it stays 0, and 0 is
    ''' what every query and the print log receive.
    ''' </summary>
    Dim wybillID As Integer

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Public Sub New(ByVal pwybillID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        wybillID = pwybillID
    End Sub

    Private Sub UIWaybillRpt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        report()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub WayBill()
        Dim cmd As New MySqlCommand
        ' The table is cleared before the connect check, so a failed connection leaves it empty
        ' rather than showing rows from an earlier load.
        DsWarehouse.dtWarehouseWaybill.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectWarehouseWaybillByID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pWaybillID", wybillID)
                End With
                ' MySqlDataAdapter1 is shared by all loaders, and each swaps in its own
                ' SelectCommand just before Fill. The loaders therefore have to run one after
                ' another, never overlapping.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsWarehouse.dtWarehouseWaybill)
            End If
        Catch ex As Exception
            MsgBox("Unable to load the waybill: " & ex.Message, MsgBoxStyle.Exclamation)

        Finally
            ' Connection is still Nothing when connect returned False, so only an assigned
            ' connection is closed. The next loader reopens it through mycon.connect.
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()
        End Try
    End Sub

    Sub WayBillPackages()
        Dim cmd As New MySqlCommand
        DsWarehouse.dtOutGoingItemTag.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectOutGoingPackageByWaybillID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pWaybillID", wybillID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsWarehouse.dtOutGoingItemTag)
            End If
        Catch ex As Exception
            MsgBox("Unable to load the waybill packages: " & ex.Message, MsgBoxStyle.Exclamation)

        Finally
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                ' Unlike the two waybill loaders, this table is cleared only after connect
                ' succeeds, so a failed connection keeps any company rows already loaded.
                DsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox("Unable to load the company details: " & ex.Message, MsgBoxStyle.Exclamation)

        Finally
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' All three tables are filled before RefreshReport, so the viewer renders against complete
    ''' data.
    ''' </summary>
    Private Sub report()
        companydetails()
        WayBill()
        WayBillPackages()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_ReportRefresh(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        report()
    End Sub
    ''' <summary>
    ''' Logs a "WAYBILL PRINTED" event for this waybill and myuserid through rptDeliveryNotePrinted.
    ''' A failure only shows a message, because e.Cancel is never set and printing goes ahead.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As ReportPrintEventArgs) Handles ReportViewer1.Print
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryNotePrinted"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseid", wybillID)
                    .Parameters.AddWithValue("puserid", myuserid)
                    .Parameters.AddWithValue("pName", "")
                    .Parameters.AddWithValue("pIDType", "")
                    .Parameters.AddWithValue("pIDNumber", "")
                    .Parameters.AddWithValue("pEventName", "WAYBILL PRINTED")
                    .ExecuteNonQuery()
                End With
            End If

        Catch ex As Exception
            MsgBox("Unable to record the waybill print: " & ex.Message, MsgBoxStyle.Exclamation)

        Finally
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()
        End Try
    End Sub

End Class
