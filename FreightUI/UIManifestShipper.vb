' Loads the data behind a shipper manifest report for one bill of lading into the typed dataset
' dsFreight, then renders ReportViewer1. On Load the form runs five fill routines in a fixed
' order. Each routine points the shared adapter MySqlDataAdapter1 at the field command _cm, fills
' one dataset table, closes the connection and replaces _cm with a new command. Every routine but
' companydetails passes BOL. Containervehicles is separate: it is keyed by the container number
' _cont and uses its own local command.
Imports MySql.Data.MySqlClient
Public Class UIManifestShipper
    Sub New()
        InitializeComponent()
    End Sub
    Sub New(ByVal billoflading As String)
        InitializeComponent()
        Me.BOL = billoflading
    End Sub
    ''' <summary>
    ''' Only this constructor sets _cont, which Containervehicles sends as its container number; the
    ''' other two leave it Nothing.
    ''' </summary>
    Sub New(ByVal pbol As String, ByVal pcont As String)
        InitializeComponent()
        Me.BOL = pbol
        Me._cont = pcont
    End Sub
    ''' <summary>
    ''' Shared by the load-time fill routines; each one disposes and replaces it in its Finally
    ''' block, so the next routine starts with no parameters left from the previous call.
    ''' </summary>
    Dim _cm As New MySqlCommand
    Private BOL As String
    Private _cont As String
    Dim mycon As New LansaVex.conn
    Private Sub UIManifest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        companydetails()
        fillDT()
        fillForwarderDT()
        fillShippers()
        Nohouses()
        ' Runs last so the report draws from the tables already filled by the calls above.
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub fillDT()
        Try
            If mycon.connect() = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifestansShippers"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBOL", BOL)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If

            ' Fill adds rows without clearing the table first, so running this again on the same
            ' form would append a second set.
            MySqlDataAdapter1.Fill(Me.dsFreight.dtManifestShippers)

        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
            _cm = New MySqlCommand
        End Try
    End Sub
    Sub fillForwarderDT()
        Try
            If mycon.connect() = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifestforwarder"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillofLading1", BOL)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If

            MySqlDataAdapter1.Fill(Me.dsFreight.dtForwardingAgent)

        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
            _cm = New MySqlCommand
        End Try
    End Sub
    Sub fillShippers()
        Try
            If mycon.connect() = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifesthouseshipper"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillofLading2", BOL)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If

            MySqlDataAdapter1.Fill(Me.dsFreight.dtHouseShippers)

        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
            _cm = New MySqlCommand
        End Try
    End Sub
    Sub Nohouses()

        Try
            If mycon.connect() = True Then
                With _cm
                    .Connection = mycon._cn
                    ' Returns one row with a single column, houses: the count of non-null
                    ' housebilloflading values in norrarixs rows joined by OceanMasterId to the
                    ' ocean master whose BillOfLading equals BOL.
                    .CommandText = "select count(housebilloflading) houses from oceanmasters om, norrarixs oh where om.OceanMasterId = oh.OceanMasterId and om.BillOfLading = @pHouseBOL"
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("@pHouseBOL", BOL)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If

            MySqlDataAdapter1.Fill(Me.dsFreight.dtHouses)

        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
            _cm = New MySqlCommand
        End Try
    End Sub
    Private Sub companydetails()

        Try
            If mycon.connect() = True Then
                With _cm
                    .Connection = mycon._cn
                    ' Takes every row of companydetails, with no filter.
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If

            MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)

        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
            _cm = New MySqlCommand
        End Try
    End Sub
    Sub Containervehicles()
        ' Declared locally, this hides the field _cm, so this routine neither uses nor replaces
        ' the command the load routines share.
        Dim _cm As New MySqlCommand
        ' Cleared first so that repeated calls show only the vehicles for the current container.
        Me.dsFreight.dtContainerVehicles.Clear()
        Try
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectcontainervehicles"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", _cont)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(Me.dsFreight.dtContainerVehicles)

        Catch ex As Exception

        Finally

            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
End Class
