' Loads the data for one bill of lading into the dsFreight dataset through MySqlDataAdapter1 and
' shows it in ReportViewer1. The Load handler fills company details, then manifest rows, then
' forwarding-agent rows, all through the shared command _cm. It refreshes the report only after
' all three fills. Containervehicles fills container vehicle rows separately with its own command,
' keyed by the container number.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Data
Imports LansaVex
Public Class UIManifestLess
    ''' <summary>
    ''' Shared by companydetails, fillDT and fillForwarderDT in that order, so parameters added by
    ''' one call stay on the command for the next unless cleared.
    ''' </summary>
    Private _cm As New MySqlCommand
    Dim mycon As New conn
    Private BOL As String
    ''' <summary>
    ''' Set only by the two-argument constructor; otherwise Containervehicles passes Nothing as the
    ''' container number.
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
    ''' Order matters: fillDT adds its parameter without clearing, so it relies on companydetails
    ''' leaving the parameter collection empty.
    ''' </summary>
    Private Sub UIManifest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call companydetails()
        Call fillDT()
        Call fillForwarderDT()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Public Sub fillDT()
        Try
            With _cm
                If mycon.connect = True Then
                    With _cm
                        .Connection = mycon._cn
                        .CommandText = "selectmanifest1"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pBillofLading", BOL)
                    End With
                    MySqlDataAdapter1.SelectCommand = _cm
                End If
                ' Adds rows to dtManifest without clearing it first, unlike Containervehicles.
                MySqlDataAdapter1.Fill(dsFreight.dtManifest)
            End With
        Catch ex As Exception

        Finally
            ' Closes the connection taken from mycon once this fill ends, whether or not it
            ' succeeded.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try


    End Sub

    Public Sub fillForwarderDT()
        Try
            With _cm
                If mycon.connect = True Then
                    With _cm
                        .Connection = mycon._cn
                        .CommandText = "selectmanifestforwarder"
                        .CommandType = CommandType.StoredProcedure
                        ' Removes the pBillofLading parameter that fillDT left on _cm, so only
                        ' pBillofLading1 is sent.
                        .Parameters.Clear()
                        .Parameters.AddWithValue("pBillofLading1", BOL)

                    End With
                    MySqlDataAdapter1.SelectCommand = _cm
                End If
                MySqlDataAdapter1.Fill(dsFreight.dtForwardingAgent)
            End With
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try


    End Sub
    Private Sub companydetails()
        Try
            With _cm
                If mycon.connect = True Then
                    With _cm
                        .Connection = mycon._cn
                        .CommandText = "select * from companydetails"
                        .CommandType = CommandType.Text
                    End With
                    MySqlDataAdapter1.SelectCommand = _cm
                End If
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End With
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try


    End Sub

    Public Sub Containervehicles()
        ' Uses its own command rather than _cm, so its parameters never mix with those left by the
        ' load-time fills.
        Dim _cm1 As New MySqlCommand
        ' Clearing first keeps repeated calls from piling up rows from earlier calls.
        Me.dsFreight.dtContainerVehicles.Clear()
        Try
            With _cm1
                If mycon.connect = True Then
                    With _cm1
                        .Connection = mycon._cn
                        .CommandText = "selectcontainervehicles"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pcontainernumber", _cont)
                    End With
                    MySqlDataAdapter1.SelectCommand = _cm1
                End If
                MySqlDataAdapter1.Fill(dsFreight.dtContainerVehicles)
            End With
        Catch ex As Exception

        Finally
            If _cm1.Connection IsNot Nothing Then _cm1.Connection.Close()
            _cm1.Dispose()
        End Try
    End Sub
End Class
