' Loads warehouse package items into a report dataset table using one of three stored procedures:
' matching the search text, belonging to the chosen client, or all items. It then refreshes the
' report viewer. On load, the client combo is filled. The expected button, a committed client
' choice, or the all button then picks which query runs. Every fill clears the table first, so the
' report only ever holds the latest query's rows.
Imports Spire.Barcode
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIWarehousePackageItems
    Dim datefrom As Date
    Dim dateto As Date
    Dim _cm As New MySqlCommand
    ''' <summary>
    ''' Set from the committed combo item just before fillDTClient reads it as pClientID.
    ''' </summary>
    Dim clientID As Integer
    Dim cb As New loadsticombos
    Dim mycon As New conn
    Private Sub UIBLSummaries_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cb.loadclients(Me.cboClient)
       
    End Sub
    Private Sub report()

        fillDT()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Sends the search box text as pSearch. If connect returns False, the cleared table stays
    ''' empty and no error is shown.
    ''' </summary>
    Public Sub fillDT()
        Try
            DsWarehouse.dtWarehousePackages.Clear()
            If mycon.connect() Then
                With _cm

                    .Connection = mycon._cn
                    .CommandText = "selectWarehousePackageItems"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pSearch", Me.txtSearch.Text)
                End With
                ' The adapter opens and closes the connection itself only if it was closed, so the
                ' fill works whether or not connect left it open.
                MySqlDataAdapter1.SelectCommand = _cm

                MySqlDataAdapter1.Fill(DsWarehouse.dtWarehousePackages)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' AddWithValue appends to the shared command's parameters, so clearing here stops a
            ' later fill from also sending the previous pSearch or pClientID.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as fillDT, but filtered by the clientID field instead of the search text.
    ''' </summary>
    Public Sub fillDTClient()
        Try
            DsWarehouse.dtWarehousePackages.Clear()
            If mycon.connect() Then
                With _cm

                    .Connection = mycon._cn
                    .CommandText = "selectWarehousePackageItemsByClient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm

                MySqlDataAdapter1.Fill(DsWarehouse.dtWarehousePackages)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Passes no parameters, and the Finally block still clears any left on the shared command.
    ''' </summary>
    Public Sub fillDTAll()
        Try
            DsWarehouse.dtWarehousePackages.Clear()
            If mycon.connect() Then
                With _cm

                    .Connection = mycon._cn
                    .CommandText = "selectWarehousePackageItemsAll"
                    .CommandType = CommandType.StoredProcedure
                  
                End With
                MySqlDataAdapter1.SelectCommand = _cm

                MySqlDataAdapter1.Fill(DsWarehouse.dtWarehousePackages)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the title table with a single row whose Title column holds the report heading. Any
    ''' exception is swallowed, which can leave the table empty.
    ''' </summary>
    Public Sub ExpectedTitle()
        Try
            DsReports.dtTitle.Clear()
            Dim column = DsReports.Tables("dtTitle").Columns(0)
            Dim dr1 = DsReports.Tables("dtTitle").NewRow()
            dr1("Title") = "RE-EXPORT PACKAGES"
            DsReports.dtTitle.Rows.Add(dr1)
        Catch ex As Exception
        Finally

        End Try
    End Sub
    Public Sub ClientTitle()
        Try
            DsReports.dtTitle.Clear()
            Dim column = DsReports.Tables("dtTitle").Columns(0)
            Dim dr1 = DsReports.Tables("dtTitle").NewRow()
            dr1("Title") = "CLIENT SHIPMENT"
            DsReports.dtTitle.Rows.Add(dr1)
        Catch ex As Exception
        Finally

        End Try
    End Sub
    Public Sub Title()
        Try
            DsReports.dtTitle.Clear()
            Dim column = DsReports.Tables("dtTitle").Columns(0)
            Dim dr1 = DsReports.Tables("dtTitle").NewRow()
            dr1("Title") = ""
            DsReports.dtTitle.Rows.Add(dr1)
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Runs the search-text query and then refreshes the viewer.
    ''' </summary>
    Private Sub btnExpected_Click(sender As Object, e As EventArgs) Handles btnExpected.Click
        report()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Fires only when the user commits a choice, not when the list is loaded or changed in code.
    ''' </summary>
    Private Sub cboClient_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClient.SelectionChangeCommitted
        Try
            ' The cast expects the combo to hold client objects. If it fails, the exception is
            ' swallowed, and both the table and the report keep their previous contents.
            clientID = CType(cboClient.SelectedItem, client).clientid
            fillDTClient()
            ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try
        
    End Sub

    Private Sub btnAll_Click(sender As Object, e As EventArgs) Handles btnAll.Click
        Try
            fillDTAll()
            ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try
       
    End Sub
End Class
