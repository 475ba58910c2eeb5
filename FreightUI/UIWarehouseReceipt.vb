' Shows a warehouse receipt report for one package in a WinForms report viewer. On load it fills
' the company details table and then the receipt table for the package ID given to the
' constructor, and only then refreshes the report. Both loaders share one data adapter and the
' mycon connection. Each sets its own select command, fills its table, closes the connection and
' shows any error in a message box.
Imports Microsoft.Reporting.WinForms
Public Class UIWarehouseReceipt
    Dim mycon As New LansaVex.conn
    Dim invid As Integer
    Dim pPackageID As Integer
    ''' <summary>
    ''' With this constructor pPackageID stays 0, so the receipt query runs with package ID 0.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal pkgID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        pPackageID = pkgID
    End Sub
    Private Sub UIWarehouseReceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        companydetails()
        fillPackageDetails()
        ' Runs after both fills so the report renders once the tables are loaded.
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub fillPackageDetails()
        Dim SQLCmd As MySql.Data.MySqlClient.MySqlCommand
        SQLCmd = New MySql.Data.MySqlClient.MySqlCommand
        ' Cleared before connecting, so a failed connect or query leaves the table empty.
        Me.dsWarehouse.dtWarehouseReceipt.Clear()
        Try

            If mycon.connect Then
                With SQLCmd
                    .Connection = mycon._cn
                    .CommandText = "selectpackagebyPackageID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pPackageID", pPackageID)
                End With
                MySqlDataAdapter1.SelectCommand = SQLCmd
                MySqlDataAdapter1.Fill(Me.dsWarehouse.dtWarehouseReceipt)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is set only when connect succeeded, so nothing is closed after a failed
            ' connect.
            If SQLCmd.Connection IsNot Nothing Then
                SQLCmd.Connection.Close()
            End If
            SQLCmd.Dispose()
        End Try
    End Sub


    Private Sub companydetails()
        Dim SQLCmd As MySql.Data.MySqlClient.MySqlCommand
        SQLCmd = New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With SQLCmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = SQLCmd
                ' Cleared only after connect succeeds, so on connection failure the earlier
                ' company rows remain.
                Me.dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If SQLCmd.Connection IsNot Nothing Then
                SQLCmd.Connection.Close()
            End If
            SQLCmd.Dispose()
        End Try
    End Sub

End Class
