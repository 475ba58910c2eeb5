''' <summary>
''' Loads a company header and package rows from MySQL into typed datasets, then refreshes a report
''' viewer over them. On load it fetches the company details and the one package whose ID was passed
''' to the constructor. The button instead reloads the company details and every package received on
''' the date picker's day. All loaders share one connection helper and one data adapter, and each
''' closes the connection in its Finally block.
''' </summary>
Public Class UIWarehouseReceiptTag
    Dim mycon As New LansaVex.conn
    Dim invid As Integer
    Dim pPackageID As Integer
    ''' <summary>
    ''' This constructor leaves pPackageID at 0, so the load handler asks the procedure for package
    ''' ID 0.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(pkgID As Integer)
        InitializeComponent()
        pPackageID = pkgID
    End Sub

    Private Sub UIWarehouseReceipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both tables are filled before RefreshReport, so the report renders with the company
        ' header and the package rows together.
        companydetails()
        fillPackageDetails()
        Me.ReportViewer1.RefreshReport()
    End Sub


    Sub fillPackageDetails()

        Dim mySelect As New MySql.Data.MySqlClient.MySqlCommand
        ' The table is cleared before connecting, so a failed reload leaves the report empty
        ' rather than showing stale rows.
        Me.dsWarehouse.dtWarehouseReceipt.Clear()
        Try
            If mycon.connect = True Then
                With mySelect
                    .Connection = mycon._cn
                    .CommandText = "selectpackagebyPackageID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pPackageID", pPackageID)
                End With
                ' The adapter is shared by all loaders, and each one reassigns SelectCommand
                ' before filling, so the calls must run one at a time.
                MySqlDataAdapter1.SelectCommand = mySelect
                MySqlDataAdapter1.Fill(Me.dsWarehouse.dtWarehouseReceipt)
            End If

        Catch myerror As Exception
            MessageBox.Show("Could not load the package details: " & myerror.Message)
        Finally
            ' Connection is set only after connect succeeds, and this guard skips the close when
            ' it was never assigned.
            If mySelect.Connection IsNot Nothing Then
                mySelect.Connection.Close()
            End If
            mySelect.Dispose()
        End Try
    End Sub

    Sub fillPackageDetailsByDateReceived()

        Dim mySelect As New MySql.Data.MySqlClient.MySqlCommand
        Me.dsWarehouse.dtWarehouseReceipt.Clear()
        Try
            If mycon.connect = True Then
                With mySelect
                    .Connection = mycon._cn
                    .CommandText = "selectpackageByDateReceived"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part is passed, so the picker's time of day does not affect
                    ' which packages match.
                    .Parameters.AddWithValue("pDateReceived", dtpDateReceived.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = mySelect
                MySqlDataAdapter1.Fill(Me.dsWarehouse.dtWarehouseReceipt)
            End If

        Catch myerror As Exception
            MessageBox.Show("Could not load the packages for the received date: " & myerror.Message)
        Finally
            If mySelect.Connection IsNot Nothing Then
                mySelect.Connection.Close()
            End If
            mySelect.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Dim mySelect As New MySql.Data.MySqlClient.MySqlCommand
        Try

            'if the connection is successful
            If mycon.connect = True Then
                'command builder
                With mySelect
                    'allocate the connection command
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                'fill the command
                MySqlDataAdapter1.SelectCommand = mySelect
                ' Unlike the package loaders, this clear runs only after a successful connect, so
                ' a failed connect keeps the earlier company rows.
                Me.dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If

        Catch myerror As Exception
            'tell the user the company details could not be loaded
            MessageBox.Show("Could not load the company details: " & myerror.Message)
        Finally
            If mySelect.Connection IsNot Nothing Then
                mySelect.Connection.Close()
            End If

            'dispose all resources
            mySelect.Dispose()
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        companydetails()
        ' This replaces the single-package rows from the load with every package for the chosen
        ' date.
        fillPackageDetailsByDateReceived()
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
