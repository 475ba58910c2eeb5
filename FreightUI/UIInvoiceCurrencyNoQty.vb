' Loads one invoice's printable data from MySQL into the form's typed datasets, which a
' ReportViewer then renders with amounts tied to an invoice currency rate. On form load,
' showreport runs a fixed series of loaders. Each loader asks the shared conn wrapper to connect,
' points the single MySqlDataAdapter1 at a new command, fills one DataTable, then closes the
' connection and disposes the command. The commands are mostly stored procedures keyed by invoice
' id, with two plain queries. Exceptions are caught and ignored, so a failed step leaves its table
' cleared or unfilled and the report shows whatever the other steps loaded. The currency rate row
' is built from a clientinvoice object rather than a query here.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIInvoiceCurrencyNoQty
    ''' <summary>
    ''' Shared by every loader: each calls connect, uses _cn, and closes it in Finally, so the
    ''' loaders must run one after another and never overlap.
    ''' </summary>
    Dim mycon As New conn
    Private _clientid As Integer
    ''' <summary>
    ''' Defaults to 0, so a form built with the parameterless constructor runs every invoice query
    ''' with id 0.
    ''' </summary>
    Private _invoiceid As Integer = 0
    Private _HseID As Integer
    ''' <summary>
    ''' Set by loadInvoiceCurrency and copied into the single dtCurRate row the report reads.
    ''' </summary>
    Dim curRate As Decimal
    Dim eRate As Decimal
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Stores the invoice, client and house ids that showreport's loaders read, so these must be
    ''' set before the Load event fires.
    ''' </summary>
    Public Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal hsID As Integer)

        MyBase.New()
        InitializeComponent()
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID

    End Sub
    Sub showreport()

        ' Only dtInvoice is cleared here; most other tables are cleared inside their own loaders.
        Me.dsInvoice.dtInvoice.Clear()
        companydetails()
        loadclientcredits()
        loadInvoiceCurrency()
        selectPackages()
        fillDT(_invoiceid)
        selectInvoiceTaxes(_invoiceid)
        selectInvoiceLevies(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        fillInvoiceDiscounts(_invoiceid)
        fillContainersDT(_invoiceid)
        currency()
        loadBanks()
    End Sub

    Sub selectInvoiceLevies(ByVal pinvoiceid As Integer)
        Dim myCmd As New MySqlCommand
        Try
            Me.dsInvoice.dtLevies.Clear()
            ' When connect returns False the fill is skipped silently, so dtLevies stays empty
            ' after the Clear above.
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceLeviesCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)

                End With
                ' The adapter's SelectCommand is replaced by every loader, so it always points at
                ' whichever command ran last.
                Me.MySqlDataAdapter1.SelectCommand = myCmd
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtLevies)
            End If
        Catch ex As Exception


        Finally
            ' Parameters are cleared before the command is disposed; the connection is closed even
            ' when the fill threw.
            myCmd.Parameters.Clear()
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()


            myCmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' No Clear here, so a second call lets Fill add rows to dtInvoiceCurrency again, or merge them
    ''' where the table has a primary key.
    ''' </summary>
    Sub fillDT(ByVal _invoiceid As Integer)

        Dim myCmd As New MySqlCommand

        Try
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclientCurrency"
                    .CommandType = CommandType.StoredProcedure
                    ' The name pinvoiceid1 differs from the pinvoiceid used elsewhere and has to
                    ' match the stored procedure's parameter name.
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)

                End With
                Me.MySqlDataAdapter1.SelectCommand = myCmd
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtInvoiceCurrency)
            End If
        Catch ex As Exception


        Finally


            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()


            myCmd.Dispose()

        End Try

    End Sub
    Sub selectInvoiceTaxes(ByVal pinvoiceid As Integer)
        Dim myCmd As New MySqlCommand
        Try
            Me.dsInvoice.dtTaxes1.Clear()
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxesCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)

                End With
                Me.MySqlDataAdapter1.SelectCommand = myCmd
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtTaxes1)
            End If
        Catch ex As Exception


        Finally
            myCmd.Parameters.Clear()
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()


            myCmd.Dispose()

        End Try
    End Sub
    Sub selectPackages()
        Dim myCmd As New MySqlCommand
        Try
            Me.dsFreight.dtPackageItems.Clear()
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoicePackages"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)

                End With
                Me.MySqlDataAdapter1.SelectCommand = myCmd
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtPackageItems)
            End If
        Catch ex As Exception


        Finally
            myCmd.Parameters.Clear()
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()


            myCmd.Dispose()

        End Try
    End Sub
    Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)

        Dim myCmd As New MySqlCommand

        Try
            Me.dsInvoiceDetail.dtInvoiceDetailsCurrency.Clear()
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "invoicedetailCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = myCmd
                Me.MySqlDataAdapter1.Fill(Me.dsInvoiceDetail.dtInvoiceDetailsCurrency)
            End If
        Catch ex As Exception


        Finally


            myCmd.Parameters.Clear()
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()

            myCmd.Dispose()

        End Try
    End Sub
    Private Sub companydetails()
        Dim myCmd As New MySqlCommand

        Try
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                Me.MySqlDataAdapter1.SelectCommand = myCmd
                ' The table is cleared only after a successful connect, so a failed connection
                ' keeps any earlier company rows.
                Me.dsFreight.dtCompanyDetails.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception


        Finally


            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()


            myCmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Uses a parameterized text query on both client id and house id; dtcredits is not cleared
    ''' first, so repeated loads add to the existing rows.
    ''' </summary>
    Private Sub loadclientcredits()
        Dim myCmd As New MySqlCommand

        Try
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from clientcredits where clientid = @clientid and " & _
                    " houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _HseID)

                End With
                Me.MySqlDataAdapter1.SelectCommand = myCmd
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
            End If
        Catch ex As Exception


        Finally
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()
            myCmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Takes the rate from index 2 of the list returned by ClientinvoiceCurrency. An empty list
    ''' falls back to a rate of 1, so amounts pass through unchanged. A non-empty list is expected
    ''' to hold at least three items.
    ''' </summary>
    Private Sub loadInvoiceCurrency()
        Dim clientinvoice As New clientinvoice(_invoiceid)
        Dim c As ArrayList = clientinvoice.ClientinvoiceCurrency
        ' Example: an empty list gives curRate = 1, and dtCurRate ends holding one row with
        ' curRate 1.
        If c.Count > 0 Then
            curRate = c.Item(2)
        ElseIf c.Count = 0 Then
            curRate = 1
        End If
        Dim myColdocno As DataColumn = Me.dsInvoiceDetail.Tables("dtCurRate").Columns(0)
        Dim myRow As DataRow
        ' The row is created before Clear, but a detached new row is unaffected by Clear. Adding
        ' it afterwards leaves dtCurRate with exactly one row.
        myRow = Me.dsInvoiceDetail.Tables("dtCurRate").NewRow
        Me.dsInvoiceDetail.dtCurRate.Clear()
        myRow("curRate") = curRate

        Me.dsInvoiceDetail.dtCurRate.Rows.Add(myRow)
    End Sub

    Sub Dates()
        Try

        Catch ex As Exception
        Finally

        End Try
    End Sub

    Sub fillInvoiceDiscounts(ByVal _invoiceid As Integer)
        Dim myCmd As New MySqlCommand

        Try
            ' The table is cleared before connecting, so a failed connection leaves no discount
            ' rows rather than stale ones.
            Me.DAccounting.dtDiscount.Clear()
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = myCmd
                Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDiscount)
            End If
        Catch ex As Exception


        Finally


            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()


            myCmd.Dispose()

        End Try
    End Sub
    Sub fillContainersDT(ByVal _invoiceid As Integer)
        Dim myCmd As New MySqlCommand

        Try
            ' Containers are looked up by invoice id through a stored procedure whose name points
            ' at ocean master records; the table is emptied first.
            DsReports.dtContainers.Clear()
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersInvoice"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = myCmd
                Me.MySqlDataAdapter1.Fill(DsReports.dtContainers)
            End If
        Catch ex As Exception


        Finally


            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()


            myCmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Every dataset is filled before RefreshReport, so the viewer renders with the loaded data
    ''' rather than empty tables.
    ''' </summary>
    Private Sub UIInvoiceCurrency_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        showreport()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Fills dtCurrency for this invoice; it is independent of the curRate row built in
    ''' loadInvoiceCurrency.
    ''' </summary>
    Sub currency()
        Dim myCmd As New MySqlCommand

        Try
            Me.dsFreight.dtCurrency.Clear()
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "SelectInvoiceCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pInvoiceid", _invoiceid)

                End With
                Me.MySqlDataAdapter1.SelectCommand = myCmd
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If
        Catch ex As Exception


        Finally


            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()


            myCmd.Dispose()

        End Try
    End Sub


    ''' <summary>
    ''' Passes no parameters, so the bank rows do not depend on the invoice, client or house id.
    ''' </summary>
    Private Sub loadBanks()
        Dim myCmd As New MySqlCommand

        Try
            Me.DAccounting.dtBankName.Clear()
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankInvoice"
                End With
                MySqlDataAdapter1.SelectCommand = myCmd
                ' As with the other loaders, any exception from this Fill is swallowed and
                ' dtBankName stays empty after the earlier Clear.
                MySqlDataAdapter1.Fill(Me.DAccounting.dtBankName)
            End If
        Catch ex As Exception

        Finally

            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()
            myCmd.Dispose()

        End Try
    End Sub

End Class
