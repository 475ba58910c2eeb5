' Loads the data behind a manifest report viewer. On load it fills company details and the
' manifest rows for one bill of lading, then refreshes the report. Each fill method points one
' shared MySQL data adapter at a command, runs a stored procedure or SQL text keyed by the bill of
' lading or container number, fills a typed dataset table, and closes the connection in Finally.
' Errors are caught and ignored, leaving the target table empty or unchanged.
Imports FreightUI.dsNorrarixTableAdapters
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIManifestDravavik
    ''' <summary>
    ''' Used by every fill except Containervehicles. Nothing clears its Parameters, so each call
    ''' adds to the parameters left by earlier calls.
    ''' </summary>
    Private _cm As New MySqlCommand
    Private mycon As New conn
    ''' <summary>
    ''' Bill of lading passed to the manifest, forwarder, shipper and house queries; stays Nothing
    ''' when the parameterless constructor is used.
    ''' </summary>
    Private BOL As String
    ''' <summary>
    ''' Container number used only by Containervehicles; set only by the two-argument constructor.
    ''' </summary>
    Private _cont As String

    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(billoflading As String)
        InitializeComponent()
        BOL = billoflading
    End Sub
    Public Sub New(pbol As String, pcont As String)
        InitializeComponent()
        BOL = pbol
        _cont = pcont
    End Sub

    ''' <summary>
    ''' companydetails runs first, while _cm still has no parameters, and fillDT then adds pBOL.
    ''' RefreshReport comes last so the viewer renders the filled tables.
    ''' </summary>
    Private Sub UIManifest_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        companydetails()
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub

    Sub fillDT()
        ' Clearing first keeps rows from piling up if the form loads again. fillForwarderDT,
        ' fillShippers, Nohouses and companydetails do not clear their tables.
        Me.dsNorrarix.dtTtransManifest.Clear()
        Try
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifestDravavik"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBOL", BOL)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            ' Runs even when connect returns False. The adapter then uses whatever SelectCommand
            ' it already had, and any exception is swallowed by the empty Catch.
            MySqlDataAdapter1.Fill(dsNorrarix.dtTtransManifest)
        Catch ex As Exception
        Finally
            ' Closes the connection even after a failed fill. The null check covers connect
            ' failing before any connection was assigned to the command.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub

    Sub fillForwarderDT()
        Try
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifestforwarder"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillofLading1", BOL)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtForwardingAgent)
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Sub fillShippers()
        Try
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifesthouseshipper"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillofLading2", BOL)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtHouseShippers)
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Sub Nohouses()
        Try
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    ' Counts the norrarixs rows whose OceanMasterId matches the ocean master with
                    ' this bill of lading. It returns one row with a houses column, which is 0 for
                    ' an unknown BOL.
                    .CommandText = "select count(housebilloflading) houses from oceanmasters om, norrarixs oh where om.OceanMasterId = oh.OceanMasterId and om.BillOfLading = @pHousesBOL"
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("@pHousesBOL", BOL)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtHouses)
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Try
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Sub

    Sub Containervehicles()
        ' A local command, so it starts with no parameters and does not see those left on _cm.
        Dim ccm As New MySqlCommand
        Me.dsFreight.dtContainerVehicles.Clear()
        Try
            If mycon.connect = True Then
                With ccm
                    .Connection = mycon._cn
                    .CommandText = "selectcontainervehicles"
                    .CommandType = CommandType.StoredProcedure
                    ' _cont is Nothing unless the form was built with the two-argument
                    ' constructor.
                    .Parameters.AddWithValue("pcontainernumber", _cont)
                End With
                MySqlDataAdapter1.SelectCommand = ccm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtContainerVehicles)
        Catch ex As Exception
        Finally
            If ccm.Connection IsNot Nothing Then ccm.Connection.Close()
            ccm.Dispose()
        End Try
    End Sub

End Class
