' Loads one invoice's data from MySQL into several typed datasets and then shows it in a report
' viewer. When the form loads, showreport runs a fixed sequence of loaders. Most loaders work the
' same way: they call mycon.connect, point the one shared MySqlDataAdapter1 at a new command, fill
' a single table, and then release the command. Every loader swallows its own exceptions, so if
' one query fails its table is left cleared or partly filled and the loaders after it still run.
' Only loadInvoiceCurrency uses no database command; it writes a one-row rate table.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIInvoiceCurrencyTransportBulk

    ''' <summary>
    ''' Client and house ids that filter the clientcredits query; they stay 0 when the form is built
    ''' with the parameterless constructor.
    ''' </summary>
    Private _clientid As Integer
    ''' <summary>
    ''' Invoice id passed to every invoice-level query; with the parameterless constructor it stays
    ''' 0.
    ''' </summary>
    Private _invoiceid As Integer = 0
    Private _HseID As Integer
    Private mycon As New conn
    ''' <summary>
    ''' Rate taken from the invoice currency list, or 1 when that list is empty, and written into
    ''' dtCurRate for the report.
    ''' </summary>
    Private curRate As Decimal
    Private eRate As Decimal
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Stores the three ids that showreport's loaders read, so the form must be built with this
    ''' constructor for the report to show a real invoice.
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
    ''' Runs every loader once, in order. Most loaders clear their target table before filling it.
    ''' fillDT and loadclientcredits do not clear dtInvoiceCurrency or dtcredits, so a second call
    ''' adds more rows to those tables unless the tables have keys that merge them.
    ''' </summary>
    Sub showreport()
        dsInvoice.dtInvoice.Clear()
        Call companydetails()
        Call loadclientcredits()
        Call loadInvoiceCurrency()
        Call selectPackages()
        Call fillDT(_invoiceid)
        Call selectInvoiceTaxes(_invoiceid)
        Call selectInvoiceLevies(_invoiceid)
        Call fillDTInvoicedetails(_invoiceid)
        Call fillInvoiceDiscounts(_invoiceid)
        Call fillContainersDT(_invoiceid)
        Call currency()
        Call loadBanks()
        Call fillInvoiceDestination(_invoiceid)
        Call fillInvoiceBreakdownDT(_invoiceid)

    End Sub

    ''' <summary>
    ''' Fills dtInvoiceCurrency from the invoicebyclientCurrency procedure. The parameter has the
    ''' same name as the field and hides it, so the value passed in decides which invoice is read.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclientCurrency"
                    .CommandType = CommandType.StoredProcedure
                    ' This procedure takes its invoice id as pinvoiceid1; the other invoice
                    ' procedures use pinvoiceid.
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtInvoiceCurrency)
        Catch ex As Exception
        Finally
            ' This closes the connection object that mycon hands out. The next loader relies on
            ' its own mycon.connect call to get a usable connection again.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces dtTaxes1 with the tax rows for the given invoice from selectInvoiceTaxesCurrency.
    ''' </summary>
    Sub selectInvoiceTaxes(ByVal pinvoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            Me.dsInvoice.dtTaxes1.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxesCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtTaxes1)
        Catch ex As Exception
        Finally
            ' Parameters are cleared before disposal, so the pinvoiceid value is not left on the
            ' disposed command that the adapter still references.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces dtLevies with the levy rows for the given invoice from selectInvoiceLeviesCurrency.
    ''' </summary>
    Sub selectInvoiceLevies(ByVal pinvoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            Me.dsInvoice.dtLevies.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceLeviesCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd

            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtLevies)
        Catch ex As Exception
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtPackageItems with the invoice's packages. It reads the _invoiceid field directly,
    ''' not a parameter.
    ''' </summary>
    Sub selectPackages()
        Dim cmd As New MySqlCommand
        Try
            Me.dsFreight.dtPackageItems.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoicePackages"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtPackageItems)
        Catch ex As Exception
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces dtInvoiceDetailsCurrency with the invoice's line items from invoicedetailCurrency.
    ''' </summary>
    Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            Me.dsInvoiceDetail.dtInvoiceDetailsCurrency.Clear()
            If mycon.connect = True Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicedetailCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)

                End With
                MySqlDataAdapter1.SelectCommand = cmd

            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoiceDetail.dtInvoiceDetailsCurrency)
        Catch ex As Exception
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads every companydetails row with a plain SQL query that takes no parameters.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' The table is cleared only after the command is set up, just before the fill.
            Me.dsFreight.dtCompanyDetails.Clear()
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub loadclientcredits()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _HseID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
        Catch ex As Exception
        Finally
            ' Only the command is disposed here; the connection is not closed in this method.
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Takes the rate from the list returned by clientinvoice.ClientinvoiceCurrency. For example,
    ''' if the element at index 2 is 1.25, curRate becomes 1.25 and dtCurRate gets one row holding
    ''' 1.25. An empty list gives a rate of 1.
    ''' </summary>
    Private Sub loadInvoiceCurrency()
        Dim load As New clientinvoice(_invoiceid)
        Dim listj As ArrayList
        listj = load.ClientinvoiceCurrency

        ' Count > 0 is the only check made before index 2 is read.
        If listj.Count > 0 Then curRate = listj(2)
        If listj.Count = 0 Then curRate = 1

        Dim column As DataColumn = Me.dsInvoiceDetail.Tables("dtCurRate").Columns(0)
        Dim n_row As DataRow
        ' NewRow makes a detached row, so clearing the table afterwards does not remove it. The
        ' Clear then the Add leave exactly one rate row.
        n_row = Me.dsInvoiceDetail.Tables("dtCurRate").NewRow
        Me.dsInvoiceDetail.dtCurRate.Clear()
        n_row("curRate") = curRate
        Me.dsInvoiceDetail.dtCurRate.Rows.Add(n_row)

    End Sub

    Sub Dates()
        Try
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Replaces dtDiscount with the invoice's total discount rows from selectTotalInvoicediscount.
    ''' </summary>
    Public Sub fillInvoiceDiscounts(ByVal _invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            Me.DAccounting.dtDiscount.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)

                End With
                MySqlDataAdapter1.SelectCommand = cmd

            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDiscount)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces dtContainers with the ocean-master container rows linked to the invoice.
    ''' </summary>
    Public Sub fillContainersDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            Me.DsReports.dtContainers.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersInvoice"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd

            End If
            Me.MySqlDataAdapter1.Fill(Me.DsReports.dtContainers)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces dtInvoiceBreakdown with the rows from selectInvoiceBreakdown for the invoice.
    ''' </summary>
    Public Sub fillInvoiceBreakdownDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            Me.dsInvoiceDetail.dtInvoiceBreakdown.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceBreakdown"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)

                End With
                MySqlDataAdapter1.SelectCommand = cmd

            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoiceDetail.dtInvoiceBreakdown)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces dtBulkInvoiceDestination with the invoice's transport destination rows.
    ''' </summary>
    Public Sub fillInvoiceDestination(ByVal _invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            Me.dsInvoiceDetail.dtBulkInvoiceDestination.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectBulkInvoiceTransportDestination"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)

                End With
                MySqlDataAdapter1.SelectCommand = cmd

            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoiceDetail.dtBulkInvoiceDestination)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The tables are filled first and the viewer is refreshed afterwards, so the report renders
    ''' the data just loaded.
    ''' </summary>
    Private Sub UIInvoiceCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call showreport()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Replaces dtCurrency with the invoice's currency rows. The parameter is written pInvoiceid
    ''' here, a different spelling from the other invoice procedures.
    ''' </summary>
    Sub currency()
        Dim cmd As New MySqlCommand
        Try

            Me.dsFreight.dtCurrency.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectInvoiceCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pInvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads dtBankName from selectbankInvoice, which is called with no parameters, so the rows
    ''' do not depend on the invoice or client ids.
    ''' </summary>
    Private Sub loadBanks()
        Dim cmd As New MySqlCommand
        Try
            Me.DAccounting.dtBankName.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankInvoice"

                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtBankName)
        Catch ex As Exception
        Finally
            ' As in loadclientcredits, only the command is disposed here and the connection is not
            ' closed.
            cmd.Dispose()
        End Try
    End Sub

End Class
