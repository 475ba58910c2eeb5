' Loads company details and the client's outgoing packages into the designer datasets, then
' refreshes the report viewer that shows them as tags. The Load handler runs both fills before the
' refresh, so the report sees both tables filled. Both fills reuse one data adapter, replacing its
' select command each time. They also share the connection from mycon, and each fill closes it
' when done.
Imports MySql.Data.MySqlClient

Public Class UIOutGoingPackageTag
    Dim mycon As New LansaVex.conn
    Dim invid As Integer
    Dim pClientID As Integer

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' pClientID is the only parameter sent to the package procedure, and the parameterless
    ''' constructor leaves it at 0.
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
        Dim mySQl As New MySqlCommand
        Try
            If mycon.connect = True Then
                With mySQl
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = mySQl
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If


        Catch ex As Exception
            MsgBox("Unable to load company details: " & ex.Message, MsgBoxStyle.Exclamation)
        Finally
            ' Connection stays Nothing when connect returned False, so this check only closes a
            ' connection that was actually assigned.
            If mySQl.Connection IsNot Nothing Then mySQl.Connection.Close()
            mySQl.Dispose()
        End Try
    End Sub
    Sub fillPackageDetails()
        Dim mySQl As New MySqlCommand

        ' The table is cleared first so that a reload replaces rows instead of adding to them.
        dsWarehouse.dtOutGoingPackageTag.Clear()
        Try
            If mycon.connect = True Then
                With mySQl
                    .Connection = mycon._cn
                    .CommandText = "SelectOutGoingPackagesByClientID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pClientID", pClientID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mySQl
                Me.MySqlDataAdapter1.Fill(Me.dsWarehouse.dtOutGoingPackageTag)
            End If


        Catch ex As Exception
            MsgBox("Unable to load package details: " & ex.Message, MsgBoxStyle.Exclamation)
        Finally
            If mySQl.Connection IsNot Nothing Then mySQl.Connection.Close()
            mySQl.Dispose()
        End Try

    End Sub


End Class
