' Loads a pending-invoices report into a report viewer by filling typed dataset tables from MySQL
' and then refreshing the viewer. Each loader clears its target table and opens a connection
' through mycon.connect(). It then builds a fresh command, points the shared MySqlDataAdapter1 at
' it and fills the table, so the loaders run one after another on the same adapter. The client and
' house ids given to the constructor choose which credits, package descriptions and transit ports
' are loaded. Load and the viewer's ReportRefresh event run the same sequence, so a refresh
' re-reads every table before the report is redrawn. Exceptions inside the loaders are caught and
' discarded, so a failed query shows up only as missing rows in the report.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIPendingInvoices
    ''' <summary>
    ''' Shared wrapper whose connect() result gates every query and whose _cn becomes the connection
    ''' of each command.
    ''' </summary>
    Dim mycon As New conn
    Dim _clientid As Integer
    Dim _invoiceid As New Integer
    ''' <summary>
    ''' House id, used as the houseid filter for client credits and as the only argument of the
    ''' package-description and transit-port procedures; it is zero when the parameterless
    ''' constructor is used.
    ''' </summary>
    Private _HseID As Integer
    Private _vw As Boolean

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Stores the invoice, client and house ids for the loaders; nothing is read from the database
    ''' until the form's Load event.
    ''' </summary>
    Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal hsID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
    End Sub

    ''' <summary>
    ''' Same as the three-argument constructor, but it also records the vw flag.
    ''' </summary>
    Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal hsID As Integer, ByVal vw As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
        _vw = vw
    End Sub

    ''' <summary>
    ''' Company details are filled first, then the invoice tables, then the currency and tax
    ''' lookups. RefreshReport is called only after all tables are populated, so the viewer renders
    ''' from complete data. An exception escaping any step skips the later steps, including the
    ''' refresh, without any message.
    ''' </summary>
    Private Sub UIInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            companydetails()
            showreport()
            currency()
            taxes()
            rptvInvoice.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadclientcredits()
        Using cms As New MySqlCommand
            Try
                Me.dsInvoice.dtcredits.Clear()
                If mycon.connect() Then
                    With cms
                        .Connection = mycon._cn
                        .CommandType = CommandType.Text
                        .CommandText = "select * from clientcredits where clientid = @clientid and  houseid = @houseid"
                        .Parameters.AddWithValue("@clientid", _clientid)
                        .Parameters.AddWithValue("@houseid", _HseID)
                    End With
                    ' The adapter is shared by all loaders, so each call replaces the
                    ' SelectCommand set by the previous one before filling.
                    MySqlDataAdapter1.SelectCommand = cms

                    MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
                End If
            Catch ex As Exception

            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Clears dsFreight.dtInvoice, then refills credits, pending invoices, watermark, package
    ''' descriptions and transit ports in that order.
    ''' </summary>
    Public Sub showreport()
        Me.dsFreight.dtInvoice.Clear()
        loadclientcredits()
        fillDT()

        watermark()
        loadpkgDescription()
        loadTransitPort()

    End Sub

    ''' <summary>
    ''' Loads only the currencyname column of every currency row into dtCurrency.
    ''' </summary>
    Public Sub currency()
        Using cms As New MySqlCommand
            Try
                Me.dsFreight.dtCurrency.Clear()
                If mycon.connect() Then
                    With cms
                        .Connection = mycon._cn
                        .CommandText = "select currencyname from currency"
                        .CommandType = CommandType.Text
                    End With
                    MySqlDataAdapter1.SelectCommand = cms

                    MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
                End If
            Catch ex As Exception

            Finally
                ' Connection is Nothing when connect() returned False, so this check skips closing
                ' a command that was never given a connection.
                If cms.Connection IsNot Nothing Then cms.Connection.Close()
            End Try
        End Using

    End Sub

    Public Sub taxes()
        Using cms As New MySqlCommand
            Try
                Me.dsInvoice.Taxes.Clear()
                If mycon.connect() Then
                    With cms
                        .Connection = mycon._cn
                        .CommandText = "select * from taxes"
                        .CommandType = CommandType.Text
                    End With
                    MySqlDataAdapter1.SelectCommand = cms

                    MySqlDataAdapter1.Fill(Me.dsInvoice.Taxes)
                End If
            Catch ex As Exception

            Finally
                If cms.Connection IsNot Nothing Then cms.Connection.Close()
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Calls the rptPendingInvoices stored procedure without parameters, so the rows it returns do
    ''' not depend on the ids held by this form.
    ''' </summary>
    Public Sub fillDT()
        Using cms As New MySqlCommand
            Try
                dsInvoice.dtPendingInvoice.Clear()
                If mycon.connect() Then
                    With cms
                        .Connection = mycon._cn
                        .CommandText = "rptPendingInvoices"
                        .CommandType = CommandType.StoredProcedure
                    End With
                    MySqlDataAdapter1.SelectCommand = cms

                    MySqlDataAdapter1.Fill(Me.dsInvoice.dtPendingInvoice)
                End If
            Catch ex As Exception

            Finally
                If cms.Connection IsNot Nothing Then cms.Connection.Close()
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Fills dtwaterMark with the watermark column of every row in the watermark table.
    ''' </summary>
    Public Sub watermark()
        Using cms As New MySqlCommand
            Try
                dsInvoice.dtwaterMark.Clear()
                If mycon.connect() Then
                    With cms
                        .Connection = mycon._cn
                        .CommandText = "select watermark from watermark"
                        .CommandType = CommandType.Text
                    End With
                    MySqlDataAdapter1.SelectCommand = cms
                    MySqlDataAdapter1.Fill(Me.dsInvoice.dtwaterMark)
                End If
            Catch ex As Exception

            Finally
                If cms.Connection IsNot Nothing Then cms.Connection.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Unlike the other loaders, this one clears its table outside the Try, so an exception from
    ''' Clear propagates to the caller.
    ''' </summary>
    Private Sub companydetails()
        Using cms As New MySqlCommand
            Me.dsFreight.dtCompanyDetails.Clear()
            Try
                If mycon.connect() Then
                    With cms
                        .Connection = mycon._cn
                        .CommandText = "select * from companydetails"
                        .CommandType = CommandType.Text
                    End With
                    MySqlDataAdapter1.SelectCommand = cms
                    MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
                End If
            Catch ex As Exception

            Finally
                If cms.Connection IsNot Nothing Then cms.Connection.Close()
            End Try
        End Using

    End Sub

    Private Sub loadpkgDescription()
        Using cms As New MySqlCommand
            Try
                Me.dsInvoice.dtPackageDescription.Clear()
                If mycon.connect() Then
                    With cms
                        .Connection = mycon._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "selectpackagedescription"
                        ' Stored procedure parameters are bound by name, so this name must match
                        ' the procedure's declared parameter.
                        .Parameters.AddWithValue("pnorrarixid", _HseID)
                    End With
                    MySqlDataAdapter1.SelectCommand = cms

                    MySqlDataAdapter1.Fill(Me.dsInvoice.dtPackageDescription)
                End If
            Catch ex As Exception

            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Loads transit port rows for the current house through the selectShipTransitPort procedure,
    ''' passing _HseID as phouseid.
    ''' </summary>
    Private Sub loadTransitPort()
        Using cms As New MySqlCommand
            Try
                Me.dsFreight.dtTransitPort.Clear()
                If mycon.connect() Then
                    With cms
                        .Connection = mycon._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "selectShipTransitPort"
                        .Parameters.AddWithValue("phouseid", _HseID)
                    End With
                    MySqlDataAdapter1.SelectCommand = cms

                    MySqlDataAdapter1.Fill(Me.dsFreight.dtTransitPort)
                End If
            Catch ex As Exception

            End Try
        End Using
    End Sub
    Private Sub rptvInvoice_Load(sender As Object, e As EventArgs) Handles rptvInvoice.Load

    End Sub

    ''' <summary>
    ''' A refresh from the viewer re-runs the full load sequence, so the report shows current
    ''' database values rather than the tables filled at startup.
    ''' </summary>
    Private Sub rptvInvoice_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles rptvInvoice.ReportRefresh
        companydetails()

        showreport()
        currency()
        taxes()
        rptvInvoice.RefreshReport()
    End Sub
End Class
