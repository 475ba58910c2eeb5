' Loads one invoice's data from MySQL into typed datasets and then redraws the report viewer that
' shows it. The constructors store the invoice, client and house ids and a view flag. Load uses
' that flag to choose the toolbar, then calls companydetails, showreport and currency in that
' order before refreshing. Each loader clears its table, builds a command on the shared
' connection, sets it as an adapter's SelectCommand and calls Fill. An exception inside any loader
' ends only that loader and is never passed to its caller.
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIInvoiceLess
    Dim mycon As New conn
    Private _clientid As Integer
    ''' <summary>
    ''' Starts at 0, so a form made with the parameterless constructor runs every invoice query with
    ''' invoice id 0.
    ''' </summary>
    Private _invoiceid As Integer = 0
    Private _HseID As Integer
    ''' <summary>
    ''' When True, Load hides the viewer's print button and toolbar. It is False unless the
    ''' four-argument constructor sets it.
    ''' </summary>
    Private _vw As Boolean

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Sets the ids but not _vw, so the print button and toolbar stay visible.
    ''' </summary>
    Public Sub New(invID As Integer, clID As Integer, hsID As Integer)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
    End Sub

    Public Sub New(invID As Integer, clID As Integer, hsID As Integer, vw As Boolean)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
        _vw = vw
    End Sub

    ''' <summary>
    ''' RefreshReport comes after every fill, so the viewer draws the report only once all the
    ''' tables hold data. An exception here skips the remaining loaders and the refresh.
    ''' </summary>
    Private Sub UIInvoice_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If _vw = True Then
                rptvInvoice.ShowPrintButton = False
                rptvInvoice.ShowToolBar = False
            Else
                rptvInvoice.ShowPrintButton = True
                rptvInvoice.ShowToolBar = True
            End If
            companydetails()
            showreport()
            currency()
            rptvInvoice.RefreshReport()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fills dtcredits with the client's total credit for the current house. Because of IFNULL, a
    ''' client with no credit rows still gets one row with 0 rather than an empty table.
    ''' </summary>
    Private Sub loadclientcredits()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    .CommandText = "SELECT IFNULL(SUM(credit),0) credit FROM clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _HseID)
                End With
                ' The adapter is shared with the other loaders, so its SelectCommand must be set
                ' again just before each Fill.
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            dsInvoice.dtcredits.Clear()
            MySqlDataAdapter1.Fill(dsInvoice.dtcredits)
        Catch ex As Exception

        Finally
            ' Only the command is disposed here; the connection is not closed, unlike most of the
            ' other loaders.
            cmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Fills every invoice-specific table for _invoiceid and the house-specific tables for _HseID.
    ''' Each loader sets its own command before it fills, so one loader's failure does not stop the
    ''' ones after it.
    ''' </summary>
    Public Sub showreport()
        dsFreight.dtInvoice.Clear()
        loadclientcredits()
        fillDT(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        selectInvoiceTaxes(_invoiceid)
        fillInvoiceDiscounts(_invoiceid)
        watermark()
        loadpkgDescription()
        loadTransitPort()
    End Sub
    ''' <summary>
    ''' Fills dtCurrency with every currency name, without any filter by invoice.
    ''' </summary>
    Public Sub currency()
        Dim scmd As New MySqlCommand
        Try
            dsFreight.dtCurrency.Clear()
            If mycon.connect = True Then
                With scmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = scmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            ' Closing here means the next loader has to open the connection again through
            ' mycon.connect.
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Called only from the ReportRefresh handler, not from Load, so dsInvoice.Taxes stays empty
    ''' until the user refreshes the report.
    ''' </summary>
    Public Sub taxes()
        Dim scmd As New MySqlCommand
        Try
            dsInvoice.Taxes.Clear()
            If mycon.connect = True Then
                With scmd
                    .Connection = mycon._cn
                    .CommandText = "select * from taxes"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = scmd
            End If
            MySqlDataAdapter1.Fill(dsInvoice.Taxes)
        Catch ex As Exception

        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The parameter hides the field of the same name, so this queries whatever id the caller
    ''' passes in.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Integer)
        Dim fcmd As New MySqlCommand


        Try
            dsFreight.dtInvoice.Clear()
            If mycon.connect = True Then


                With fcmd
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclient"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter name has to match the stored procedure's declared parameter,
                    ' and here it ends in 1.
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = fcmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtInvoice)

        Catch ex As Exception


        Finally
            If fcmd.Connection IsNot Nothing Then fcmd.Connection.Close()
            fcmd.Dispose()
        End Try
    End Sub

    Public Sub watermark()
        Dim scmd As New MySqlCommand
        Try
            dsInvoice.dtwaterMark.Clear()
            If mycon.connect = True Then
                With scmd
                    .Connection = mycon._cn
                    .CommandText = "select watermark from watermark"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = scmd
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtwaterMark)
        Catch ex As Exception

        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills DAccounting.dtDiscount through the selectTotalInvoicediscount procedure for the given
    ''' invoice.
    ''' </summary>
    Public Sub fillInvoiceDiscounts(ByVal _invoiceid As Integer)
        Dim fcmd As New MySqlCommand


        Try
            DAccounting.dtDiscount.Clear()
            If mycon.connect = True Then

                With fcmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = fcmd

            End If
            MySqlDataAdapter1.Fill(DAccounting.dtDiscount)

        Catch ex As Exception

        Finally
            If fcmd.Connection IsNot Nothing Then fcmd.Connection.Close()
            fcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The clear runs before the Try, so if it throws, the exception reaches the caller.
    ''' </summary>
    Public Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim fcmd As New MySqlCommand
        dsFreight.dtInvoiceDetails.Clear()
        Try
            If mycon.connect = True Then
                With fcmd
                    .Connection = mycon._cn
                    .CommandText = "invoicedetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                ' Uses MySqlDataAdapter2, not the shared MySqlDataAdapter1, so this fill never
                ' replaces that adapter's command.
                MySqlDataAdapter2.SelectCommand = fcmd
            End If
            MySqlDataAdapter2.Fill(dsFreight.dtInvoiceDetails)
        Catch ex As Exception

        Finally
            If fcmd.Connection IsNot Nothing Then fcmd.Connection.Close()
            fcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtTaxes1 with the taxes applied to this invoice. That table is separate from
    ''' dsInvoice.Taxes, which taxes fills with every row of the taxes table.
    ''' </summary>
    Public Sub selectInvoiceTaxes(ByVal pinvoiceid As Integer)
        Dim fcmd As New MySqlCommand

        Try
            dsInvoice.dtTaxes1.Clear()
            If mycon.connect = True Then
                With fcmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = fcmd
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtTaxes1)
        Catch ex As Exception

        Finally
            ' The parameters are removed before the connection is closed and the command is
            ' disposed.
            fcmd.Parameters.Clear()
            If fcmd.Connection IsNot Nothing Then fcmd.Connection.Close()
            fcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads every row and column of companydetails into dtCompanyDetails.
    ''' </summary>
    Private Sub companydetails()
        Dim scmd As New MySqlCommand
        dsFreight.dtCompanyDetails.Clear()
        Try
            If mycon.connect = True Then
                With scmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = scmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Passes the house id to selectpackagedescription under the procedure's parameter name
    ''' pnorrarixid.
    ''' </summary>
    Private Sub loadpkgDescription()
        Dim scmd As New MySqlCommand
        Try
            dsInvoice.dtPackageDescription.Clear()
            If mycon.connect = True Then
                With scmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagedescription"
                    .Parameters.AddWithValue("pnorrarixid", _HseID)
                End With
                MySqlDataAdapter1.SelectCommand = scmd
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtPackageDescription)
        Catch ex As Exception

        Finally
            ' As in loadclientcredits, only the command is disposed and the connection is left as
            ' it is.
            scmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtTransitPort for the current house through the selectShipTransitPort procedure.
    ''' </summary>
    Private Sub loadTransitPort()
        Dim scmd As New MySqlCommand
        Try
            dsFreight.dtTransitPort.Clear()
            If mycon.connect = True Then
                With scmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipTransitPort"
                    .Parameters.AddWithValue("phouseid", _HseID)
                End With
                MySqlDataAdapter1.SelectCommand = scmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtTransitPort)
        Catch ex As Exception

        Finally
            scmd.Dispose()
        End Try
    End Sub

    Private Sub rptvInvoice_Load(sender As Object, e As EventArgs) Handles rptvInvoice.Load

    End Sub

    ''' <summary>
    ''' Runs the same load sequence as Load and adds taxes, then redraws. The toolbar settings from
    ''' _vw are not applied again, and any exception here is not caught.
    ''' </summary>
    Private Sub rptvInvoice_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles rptvInvoice.ReportRefresh
        companydetails()
        showreport()
        currency()
        taxes()
        rptvInvoice.RefreshReport()
    End Sub
End Class
