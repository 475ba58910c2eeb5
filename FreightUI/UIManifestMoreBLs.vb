' A report form loads a company header, manifest rows and forwarding-agent rows for two bills (BOL
' and BOL1), plus their net and gross weights, into tables of the typed dataset dsFreight, then
' refreshes ReportViewer1 to render them. The Load handler runs the fill methods one after
' another, and the report is refreshed only once all of them have run. Five of these methods share
' the class-level command _cm and the adapter MySqlDataAdapter1. Each one overwrites the command
' text and parameters, and most clear the parameters again in Finally so the next method starts
' with none.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports LansaVex
Imports talsaVanEncryption

Public Class UIManifestMoreBLs
    ''' <summary>
    ''' Shared command that companydetails, fillDT, fillDT1, fillForwarderDT and fillForwarderDT1
    ''' point at their own query in turn, so its state carries over between those calls.
    ''' </summary>
    Dim _cm As New MySqlCommand
    Dim mycon As New conn
    Dim BOL As String = ""
    Dim BOL1 As String = ""
    Dim BOL2 As String = ""
    Dim BOL3 As String = ""
    Dim _cont As String
    ''' <summary>
    ''' The values are stored before Load fires, so the fill methods read them when the form is
    ''' shown.
    ''' </summary>
    Public Sub New(Optional ByVal pbol As String = "", Optional ByVal pbol1 As String = "", Optional ByVal pbol2 As String = "")
        InitializeComponent()
        BOL = pbol
        BOL1 = pbol1
        BOL2 = pbol2
    End Sub
    ''' <summary>
    ''' Each fill catches its own exception and shows a message, so one failing query does not stop
    ''' the rest. The report is then rendered with whatever tables did fill.
    ''' </summary>
    Private Sub UIManifest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        companydetails() 'get company details
        fillDT() 'get records
        fillForwarderDT()
        fillDT1() 'get records
        fillForwarderDT1()
        fillGW()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Runs selectmanifest for BOL and lets the adapter add the resulting rows to dtManifest.
    ''' </summary>
    Sub fillDT()
        Try
            If mycon.connect() Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifest"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillofLading", BOL)
                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtManifest)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' _cm is reused, so clearing here keeps a second pBillofLading from piling up when the
            ' next method calls AddWithValue.
            _cm.Parameters.Clear()
            _cm.Dispose()
            ' The guard matters because Connection stays Nothing if connect returned False before
            ' any method assigned it.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same query as fillDT but for BOL1, into the separate table dtManifest1, so the report can
    ''' show the two bills apart.
    ''' </summary>
    Sub fillDT1()
        Try
            If mycon.connect() Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifest"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillofLading", BOL1)
                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtManifest1)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            _cm.Dispose()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Sub

    Sub fillForwarderDT()
        Try
            If mycon.connect() Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifestforwarder"
                    .CommandType = CommandType.StoredProcedure
                    ' The procedure parameter is named pBillofLading1 here even though it carries
                    ' BOL, and it must match the name the procedure declares.
                    .Parameters.AddWithValue("pBillofLading1", BOL)
                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtForwardingAgent)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            _cm.Dispose()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Forwarder rows for BOL1 go into dtForwardingAgent1, matching fillDT1's split.
    ''' </summary>
    Sub fillForwarderDT1()
        Try
            If mycon.connect() Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectmanifestforwarder"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillofLading1", BOL1)
                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtForwardingAgent1)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            _cm.Dispose()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Uses its own command because it reads output parameters back. It sends both bills in one
    ''' call and gets four decimals, which become a single row of dtManifestGwt2BLs.
    ''' </summary>
    Sub fillGW()
        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect() Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectmanifestGrWt2BLs"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillofLading", BOL)
                    .Parameters.AddWithValue("pBillofLading1", BOL1)
                    ' Output parameters must be added before ExecuteNonQuery so their Value is
                    ' filled in by the call.
                    .Parameters.Add("net1", MySqlDbType.Decimal)
                    .Parameters("net1").Direction = ParameterDirection.Output
                    .Parameters.Add("net2", MySqlDbType.Decimal)
                    .Parameters("net2").Direction = ParameterDirection.Output
                    .Parameters.Add("gross1", MySqlDbType.Decimal)
                    .Parameters("gross1").Direction = ParameterDirection.Output
                    .Parameters.Add("gross2", MySqlDbType.Decimal)
                    .Parameters("gross2").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim drow As DataRow = Me.dsFreight.Tables("dtManifestGwt2BLs").NewRow()
                    ' A NULL output becomes 0.0, so the report shows zero rather than a blank. For
                    ' example, if net2 comes back NULL while net1 is 1200.5, the row holds net1 =
                    ' 1200.5 and net2 = 0.0.
                    drow("net2") = IIf(.Parameters("net2").Value Is DBNull.Value, 0.0R, .Parameters("net2").Value)
                    drow("gross1") = IIf(.Parameters("gross1").Value Is DBNull.Value, 0.0R, .Parameters("gross1").Value)
                    drow("net1") = IIf(.Parameters("net1").Value Is DBNull.Value, 0.0R, .Parameters("net1").Value)
                    drow("gross2") = IIf(.Parameters("gross2").Value Is DBNull.Value, 0.0R, .Parameters("gross2").Value)
                    ' Each call adds one more row, so running fillGW twice would leave two weight
                    ' rows.
                    Me.dsFreight.dtManifestGwt2BLs.Rows.Add(drow)
                End With
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Plain-text query with no parameters, so there is nothing to clear in Finally.
    ''' </summary>
    Private Sub companydetails()
        Try
            If mycon.connect() Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub

    Sub Containervehicles()
        Dim mycmdv As New MySqlCommand
        ' Clearing first means a repeated call replaces the container's vehicle rows instead of
        ' adding to them.
        Me.dsFreight.dtContainerVehicles.Clear()
        Try
            If mycon.connect Then
                With mycmdv
                    .Connection = mycon._cn
                    .CommandText = "selectcontainervehicles"
                    .CommandType = CommandType.StoredProcedure
                    ' _cont is the container number passed to selectcontainervehicles and must be
                    ' set before this method runs.
                    .Parameters.AddWithValue("pcontainernumber", _cont)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmdv
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtContainerVehicles)
        Catch ex As Exception
        Finally
            If mycmdv.Connection IsNot Nothing Then mycmdv.Connection.Close()
            mycmdv.Dispose()
        End Try
    End Sub
End Class
