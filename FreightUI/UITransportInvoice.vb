' Shows a transport invoice in a report viewer by loading the invoice header, its detail lines,
' discounts, client credits and lookup tables from MySQL into the form's typed datasets, then
' refreshing the viewer. The constructors store the invoice, client and house ids and an optional
' view flag, which the Load handler reads. The viewer's refresh event runs the same load sequence
' again. Each loader builds its own command on the shared connection object and points a shared
' data adapter's SelectCommand at it before filling one table, so the loaders run strictly one
' after another.
Imports Stimulsoft
Imports System.Data.SqlClient
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.Math

Public Class UITransportInvoice
    ''' <summary>
    ''' Connection helper shared by every loader. Each loader queries only when connect returns
    ''' True; otherwise the method does nothing and its table keeps its earlier rows.
    ''' </summary>
    Dim mycon As New LansaVex.conn

    Private _clientid As Integer
    ''' <summary>
    ''' Stays 0 when the parameterless constructor is used, so the invoice procedures are then
    ''' called with invoice id 0.
    ''' </summary>
    Private _invoiceid As Integer = 0
    ''' <summary>
    ''' House id passed to the credits query, the package description procedure and the transit port
    ''' procedure.
    ''' </summary>
    Private _HseID As Integer
    ''' <summary>
    ''' When True the viewer opens without its print button or toolbar. The parameterless and
    ''' three-argument constructors leave it False.
    ''' </summary>
    Private _vw As Boolean
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal hsID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID


    End Sub
    ''' <summary>
    ''' Same as the three-argument constructor plus the view flag. For example, New(15, 4, 2, True)
    ''' loads invoice 15 for client 4 and house 2 with the toolbar hidden.
    ''' </summary>
    Public Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal hsID As Integer, ByVal vw As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
        _vw = vw
    End Sub
    Private Sub UIInvoice_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Any exception escaping the loaders is swallowed here, so the form still opens with
        ' whatever tables were filled before the failure.
        Try
            If _vw = True Then
                rptvInvoice.ShowPrintButton = False
                rptvInvoice.ShowToolBar = False
            Else
                rptvInvoice.ShowPrintButton = True
                rptvInvoice.ShowToolBar = True
            End If
            ' Company details load first, then the invoice tables, then the currency and tax
            ' lookups. The report is refreshed only after all of them so it binds to filled
            ' tables.
            companydetails()

            showreport()
            currency()
            taxes()

            rptvInvoice.RefreshReport()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fills dtcredits with rows matching both the client id and the house id. Unlike most loaders
    ''' it does not clear the table first, and a failure is shown in a message box.
    ''' </summary>
    Private Sub loadclientcredits()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _HseID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the invoice-specific tables in a fixed order: credits, header, detail lines,
    ''' discounts, watermark, package description, then transit port. Header, details and discounts
    ''' are keyed by the invoice id, while credits, package description and transit port use the
    ''' house id.
    ''' </summary>
    Sub showreport()
        Me.dsFreight.dtInvoice.Clear()
        loadclientcredits()
        fillDT(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        fillInvoiceDiscounts(_invoiceid)
        watermark()
        loadpkgDescription()
        loadTransitPort()
    End Sub
    Public Sub currency()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.dsFreight.dtCurrency.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If
        Catch ex As Exception

        Finally
            ' Closes the connection even when the fill throws. The exception itself is swallowed,
            ' leaving dtCurrency empty.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Public Sub taxes()
        Dim cmd As New MySqlCommand
        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from taxes"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.Taxes)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The parameter shadows the field of the same name, so the header rows come from the id the
    ''' caller passes.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Integer)

        Dim cmd As New MySqlCommand

        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclientTransport"
                    .CommandType = CommandType.StoredProcedure
                    ' The name pinvoiceid1 must match the stored procedure's parameter name
                    ' exactly, because the command is a stored-procedure call.
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.dsFreight.dtInvoice.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtInvoice)
            End If
        Catch ex As Exception
            ' Header failures are surfaced to the user, unlike most other loaders, which fail
            ' silently.
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    Public Sub watermark()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select watermark from watermark"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.dsInvoice.dtwaterMark.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtwaterMark)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills DAccounting.dtDiscount with the procedure's discount rows for the invoice. An error
    ''' leaves the table cleared and empty, with no message shown.
    ''' </summary>
    Public Sub fillInvoiceDiscounts(ByVal _invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.DAccounting.dtDiscount.Clear()
                Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDiscount)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Uses MySqlDataAdapter2 rather than the adapter shared by the other loaders, and clears the
    ''' detail table before refilling it for the given invoice id.
    ''' </summary>
    Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim cmd As New MySqlCommand

        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicedetailTransport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                Me.MySqlDataAdapter2.SelectCommand = cmd
                Me.dsFreight.dtInvoiceDetails.Clear()
                Me.MySqlDataAdapter2.Fill(Me.dsFreight.dtInvoiceDetails)
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    ' Loads every row of companydetails, since the query has no filter.
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.dsFreight.dtCompanyDetails.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    Private Sub loadpkgDescription()
        Dim cmd As New MySqlCommand
        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagedescription"
                    ' The house id is sent as the procedure's pnorrarixid parameter.
                    .Parameters.AddWithValue("pnorrarixid", _HseID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.dsInvoice.dtPackageDescription.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtPackageDescription)
            End If

        Catch ex As Exception

        Finally

            cmd.Dispose()

        End Try

    End Sub
    Private Sub loadTransitPort()
        Dim cmd As New MySqlCommand
        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipTransitPort"
                    .Parameters.AddWithValue("phouseid", _HseID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.dsFreight.dtTransitPort.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtTransitPort)
            End If

        Catch ex As Exception

        Finally

            cmd.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Answers the viewer's refresh request by repeating the Load sequence, so the report shows
    ''' current database values. The toolbar settings are not reapplied, and the event is never
    ''' cancelled.
    ''' </summary>
    Private Sub rptvInvoice_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles rptvInvoice.ReportRefresh
        companydetails()
        showreport()
        currency()
        taxes()
        rptvInvoice.RefreshReport()
    End Sub
End Class
