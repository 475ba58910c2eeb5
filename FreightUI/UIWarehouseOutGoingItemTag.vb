''' <summary>
''' Fills company details and the client's outgoing items into the designer datasets, then refreshes
''' the report viewer, in the same order as the package tag form. Errors from either fill appear as
''' a bare message box, and neither stops the other fill or the refresh.
''' </summary>
Public Class UIWarehouseOutGoingItemTag
    Dim mycon As New LansaVex.conn
    Dim invid As Integer
    Dim pClientID As Integer

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' pClientID feeds the item stored procedure, and without this constructor it stays 0.
    ''' </summary>
    Sub New(ByVal vCliD As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        'init value
        pClientID = vCliD

    End Sub
    Private Sub UIOutGoingPackageTag_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        companydetails()
        fillPackageDetails()
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub companydetails()
        Dim mySQl As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect = True Then
                With mySQl
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = mySQl
                Me.MySqlDataAdapter1.Fill(Me.DsFreight.dtCompanyDetails)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mySQl.Connection IsNot Nothing Then mySQl.Connection.Close()
            mySQl.Dispose()
        End Try
    End Sub
    Sub fillPackageDetails()
        Dim mySQl As New MySql.Data.MySqlClient.MySqlCommand

        ' The table is cleared before each fill, so if connect returns False it stays empty and no
        ' message is shown.
        DsWarehouse.dtOutGoingItemTag.Clear()
        Try
            If mycon.connect = True Then
                With mySQl
                    .Connection = mycon._cn
                    .CommandText = "SelectOutGoingItemsByClientID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pClientID", pClientID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mySQl
                ' The adapter was just pointed at the company query, so replacing SelectCommand
                ' here is what switches it to the item procedure.
                Me.MySqlDataAdapter1.Fill(Me.DsWarehouse.dtOutGoingItemTag)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mySQl.Connection IsNot Nothing Then mySQl.Connection.Close()
            mySQl.Dispose()
        End Try

    End Sub

End Class
