''' <summary>
''' Loads the data for a debit note report from MySQL into several typed datasets, then refreshes
''' ReportViewer1 so the report renders from them. On load, showreport fills client credits, invoice
''' header, details, taxes, discounts and package descriptions for the stored ids, followed by
''' company details, currency names and the tax list. Each loader builds its own command on the
''' shared mycon connection, sets it as the select command of one of two shared adapters and fills
''' one table. Exceptions are caught and ignored, so a failed query leaves its table empty or partly
''' filled. Most loaders close the connection in Finally.
''' </summary>
Public Class UIDebitNote11
    ''' <summary>
    ''' The one connection object shared by every loader; connect() returning True is what lets each
    ''' loader attach mycon._cn to its command.
    ''' </summary>
    Private mycon As New LansaVex.conn
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Left at 0 by the parameterless constructor, as are _clientid and _houseid, so the loaders
    ''' would then query for id 0.
    ''' </summary>
    Dim _invoiceid As Integer = 0
    Dim _clientid As Integer
    Dim _houseid As Integer

    ''' <summary>
    ''' Stores the ids that every loader reads; hseID is used both to filter client credits and as
    ''' the package description procedure's parameter.
    ''' </summary>
    Public Sub New(ByVal invID As Integer, clID As Integer, hseID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
        _houseid = hseID
    End Sub

    ''' <summary>
    ''' Company details, currencies and taxes are loaded after the invoice data, and RefreshReport
    ''' runs last so the report binds to fully filled tables.
    ''' </summary>
    Private Sub UIInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        showreport()
        companydetails()
        currency()
        taxes()
        ReportViewer1.RefreshReport()
    End Sub

    Sub showreport()
        ' Only dtInvoice is cleared here; dtTaxes is cleared inside its own loader, and the other
        ' tables are filled without clearing.
        dsFreight.dtInvoice.Clear()
        loadclientcredits()
        fillDT(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        fillDTInvoiceTaxes(_invoiceid)
        fillInvoiceDiscounts(_invoiceid)
        loadpkgDescription()
    End Sub
    ''' <summary>
    ''' The parameter shadows the field of the same name; showreport passes the field, so both hold
    ''' the same value.
    ''' </summary>
    Sub fillInvoiceDiscounts(ByVal _invoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand()
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    ' Parameter names must match the stored procedure's own names, which is why
                    ' fillDT uses pinvoiceid1 while this one uses pinvoiceid.
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Fills a table in DAccounting, a different dataset from the ones the other loaders
            ' use.
            MySqlDataAdapter1.Fill(DAccounting.dtDiscount)

        Catch ex As Exception

        Finally
            ' cmd.Connection is the shared mycon._cn, so this closes the connection that the next
            ' loader's connect() call works with.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub loadclientcredits()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand()
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    ' Credits are matched on both client and house, so a client's credits under
                    ' another house are not loaded.
                    .CommandText = "select * from clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _houseid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtcredits)
        Catch ex As Exception

        Finally
            cmd.Dispose()
        End Try

    End Sub

    Private Sub loadpkgDescription()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand()
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagedescription"
                    ' Package descriptions are keyed by the house id, not the invoice id.
                    .Parameters.AddWithValue("pnorrarixid", _houseid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtPackageDescription)
        Catch ex As Exception

        Finally
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Public, so the currency list can also be reloaded from outside the load sequence; it fills
    ''' dtCurrency with names only.
    ''' </summary>
    Public Sub currency()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand()
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Public Sub taxes()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand()
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from taxes"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsInvoice.Taxes)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the invoice header rows that showreport cleared just before these loaders run.
    ''' </summary>
    Sub fillDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand()
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtInvoice)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand()
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicedetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                ' Details and taxes use MySqlDataAdapter2, while the other loaders share
                ' MySqlDataAdapter1; each call replaces the adapter's select command.
                MySqlDataAdapter2.SelectCommand = cmd
            End If
            MySqlDataAdapter2.Fill(dsFreight.dtInvoiceDetails)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Sub fillDTInvoiceTaxes(ByVal pinvoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand()
        Try
            ' Clearing before the fill keeps a repeated call from stacking a second copy of the
            ' tax rows.
            Me.dsOtherExpenses.dtTaxes.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "InvoicetaxCalculations"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter2.SelectCommand = cmd
            End If
            MySqlDataAdapter2.Fill(Me.dsOtherExpenses.dtTaxes)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads every row of companydetails into dtCompanyDetails without any filter.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand()
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
End Class
