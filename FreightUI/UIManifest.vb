' Loads the freight manifest report: on load it fills the company-details, manifest and
' forwarding-agent tables of DsFreight through one shared adapter and command, then refreshes
' ReportViewer1. The manifest and forwarder queries are stored procedures keyed by the bill of
' lading given to the constructor. Each fill opens the connection through mycon, closes it in
' Finally, and drops any exception, so the report shows whatever rows were filled.
Imports MySql.Data.MySqlClient
Public Class UIManifest
    ''' <summary>
    ''' Shared by companydetails, fillDT and fillForwarderDT, so parameters added by one call stay
    ''' on the command for the next.
    ''' </summary>
    Dim _cm As New MySqlCommand
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' BOL is set by the one- and two-argument constructors, while _cont is set only by the
    ''' two-argument one; with the parameterless constructor both stay Nothing.
    ''' </summary>
    Dim BOL As String
    Dim _cont As String
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(billoflading As String)
        ' This call is required by the designer.
        InitializeComponent()
        BOL = billoflading
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Public Sub New(pbol As String, pcont As String)
        ' This call is required by the designer.
        InitializeComponent()
        BOL = pbol
        _cont = pcont
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' The order matters for the shared _cm: companydetails adds no parameters, fillDT adds
    ''' pBillofLading, and fillForwarderDT clears it before adding its own.
    ''' </summary>
    Private Sub UIManifest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        companydetails()
        fillDT()
        fillForwarderDT()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Sub fillDT()

        Try

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifest1"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillofLading", BOL)
                End With

                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(DsFreight.dtManifest)
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

            _cm.Dispose()

        End Try


    End Sub
    Sub fillForwarderDT()

        Try

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifestforwarder"
                    .CommandType = CommandType.StoredProcedure
                    ' Clearing drops the pBillofLading parameter left by fillDT, so the forwarder
                    ' procedure receives only pBillofLading1.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pBillofLading1", BOL)
                End With

                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(DsFreight.dtForwardingAgent)
        Catch ex As Exception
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
            End If
            MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

            _cm.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Uses its own command rather than _cm and looks up rows by _cont. Clearing the table first
    ''' makes a repeated call replace rows instead of appending them.
    ''' </summary>
    Public Sub Containervehicles()
        Dim cm As New MySqlCommand

        DsFreight.dtContainerVehicles.Clear()
        Try

            If mycon.connect Then
                With cm
                    .Connection = mycon._cn
                    .CommandText = "selectcontainervehicles"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", _cont)

                End With

                MySqlDataAdapter1.SelectCommand = cm
            End If
            MySqlDataAdapter1.Fill(DsFreight.dtContainerVehicles)
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()

            cm.Dispose()

        End Try
    End Sub

End Class
