' Loads company details, the manifest rows and the forwarding-agent rows for one bill of lading
' into the dsFreight tables, then refreshes the report viewer bound to them. The fill methods
' share one data adapter and swap its SelectCommand before each Fill. They also share the _cm
' field, which each method replaces or disposes in turn, and Load fixes the order of those calls.
Imports MySql.Data.MySqlClient
Public Class UIManifestTorranex
    ''' <summary>
    ''' The initializer supplies the command that companydetails uses, because that method does not
    ''' create its own; Load calls it first, before fillDT and fillForwarderDT replace _cm.
    ''' </summary>
    Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' BOL stays Nothing under the parameterless constructor; it is passed as the bill-of-lading
    ''' parameter to both stored procedures.
    ''' </summary>
    Dim BOL As String
    ''' <summary>
    ''' Set only by the two-argument constructor and read only by Containervehicles.
    ''' </summary>
    Dim _cont As String
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal billoflading As String)
        InitializeComponent()
        BOL = billoflading
    End Sub

    Public Sub New(ByVal pbol As String, ByVal pcont As String)
        InitializeComponent()
        BOL = pbol
        _cont = pcont
    End Sub
    Private Sub UIManifest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        companydetails()
        fillDT()
        fillForwarderDT()
        ' Refresh runs after all three fills so the report renders with their rows. Each fill
        ' catches and reports its own errors, so the report shows whatever was loaded.
        ReportViewer1.RefreshReport()
    End Sub
    Public Sub fillDT()
        _cm = New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifest1"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter name must match the stored procedure's own; the forwarder
                    ' procedure expects pBillofLading1 instead.
                    .Parameters.AddWithValue("pBillofLading", BOL)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                ' Fill adds rows without clearing dtManifest first, so calling fillDT again can
                ' add rows alongside those already loaded.
                MySqlDataAdapter1.Fill(dsFreight.dtManifest)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' If connect returned False, this new command never got a connection, so the close is
            ' skipped.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Public Sub fillForwarderDT()
        _cm = New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifestforwarder"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillofLading1", BOL)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(dsFreight.dtForwardingAgent)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Try
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Public Sub Containervehicles()
        Dim _cm1 As New MySql.Data.MySqlClient.MySqlCommand
        ' Cleared first so that repeated calls show only the current container's vehicles.
        dsFreight.dtContainerVehicles.Clear()
        Try
            If mycon.connect Then
                With _cm1
                    .Connection = mycon._cn
                    .CommandText = "selectcontainervehicles"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", _cont)
                End With
                MySqlDataAdapter1.SelectCommand = _cm1
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtContainerVehicles)
        Catch ex As Exception

        Finally
            If _cm1.Connection IsNot Nothing Then _cm1.Connection.Close()
            _cm1.Dispose()
        End Try
    End Sub
End Class
