' Fetches one invoice's data from MySQL into the typed report datasets and shows it in
' ReportViewer1 when the form loads. The invoice id comes from the two-argument constructor.
' showreport then runs each loader in a fixed order. Every loader points the one shared
' MySqlDataAdapter1 at its own command, fills a table and closes the shared connection in its
' Finally block. Because the adapter and connection are shared, the loaders must run one after
' another and never overlap. A failure in any loader shows a message box and returns, so the
' report still refreshes with whatever tables did fill.
Imports System.Data.OleDb
Imports MailKit.Security
Imports MimeKit
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIInvoiceCover1

    ''' <summary>
    ''' Each loader calls connect before its query and closes _cn in Finally, so no query relies on
    ''' the connection staying open from an earlier one.
    ''' </summary>
    Private mycon As New conn
    ''' <summary>
    ''' Only refreshes the viewer. The data is loaded by UIInvoiceCurrency_Load, which also handles
    ''' MyBase.Load.
    ''' </summary>
    Private Sub UIInvoiceCover1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()
    End Sub
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Stays 0 when the parameterless constructor is used, so showreport then queries invoice 0.
    ''' </summary>
    Dim _invoiceid As Integer = 0
    ''' <summary>
    ''' Only stores the ids; no query runs until the form loads.
    ''' </summary>
    Public Sub New(invID As Integer, clID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
    End Sub

    ''' <summary>
    ''' The order matters for the tax tables, because selectTaxesTaxes runs last and replaces what
    ''' selectInvoiceTaxes put into DsInvoice.dtTaxes1. dtInvoiceCurrency is cleared here rather
    ''' than in fillDT, so calling fillDT on its own adds to any existing rows.
    ''' </summary>
    Public Sub showreport()
        DsReports.dtInvoiceCurrency.Clear()
        companydetails()
        currencySymbol()
        fillDT(_invoiceid)
        selectInvoiceTaxes(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        selectTaxesTaxes(_invoiceid)
    End Sub
    ''' <summary>
    ''' The parameter shadows the _invoiceid field, so the id used is the one passed in.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Integer)
        Dim mySqlCommand As New MySqlCommand
        Try
            If mycon.connect Then
                With mySqlCommand
                    .Connection = mycon._cn
                    .CommandText = "InvoicebyClientCurrencyTransport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                ' Reassigning SelectCommand on the shared adapter is why the loaders cannot run
                ' concurrently; the last assignment wins.
                MySqlDataAdapter1.SelectCommand = mySqlCommand
                MySqlDataAdapter1.Fill(DsReports.dtInvoiceCurrency)
            End If

        Catch ex As Exception
            ' The error is shown and swallowed, so showreport carries on with the next loader.
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is Nothing when connect returned False or threw before the assignment,
            ' and then there is nothing to close.
            If mySqlCommand.Connection IsNot Nothing Then mySqlCommand.Connection.Close()
            mySqlCommand.Dispose()
        End Try
    End Sub
    Public Sub currencySymbol()
        Dim mysqlCommand As New MySqlCommand
        Try
            If mycon.connect Then
                With mysqlCommand
                    .Connection = mycon._cn
                    .CommandText = "select currencySymbol from currencySymbol"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mysqlCommand
                ' DsFreight.dtCurrency is not cleared before filling, unlike the invoice tables.
                MySqlDataAdapter1.Fill(DsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mysqlCommand.Connection IsNot Nothing Then mysqlCommand.Connection.Close()
            mysqlCommand.Dispose()
        End Try
    End Sub
    Public Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim mySqlCommand As New MySqlCommand
        Try
            ' Cleared before connecting, so a failed connection leaves this table empty rather
            ' than holding another invoice's lines.
            DsReports.dtInvoiceDetailsCurrency.Clear()
            If mycon.connect Then
                With mySqlCommand
                    .Connection = mycon._cn
                    .CommandText = "invoicedetailCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = mySqlCommand
                MySqlDataAdapter1.Fill(DsReports.dtInvoiceDetailsCurrency)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            mySqlCommand.Parameters.Clear()
            If mySqlCommand.Connection IsNot Nothing Then mySqlCommand.Connection.Close()
            mySqlCommand.Dispose()
        End Try
    End Sub
    Public Sub selectInvoiceTaxes(ByVal pinvoiceid As Integer)
        Dim mySqlCommand As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsReports.dtInvoiceTaxes.Clear()
            If mycon.connect Then
                With mySqlCommand
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = mySqlCommand
                MySqlDataAdapter1.Fill(DsInvoice.dtTaxes1)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            mySqlCommand.Parameters.Clear()
            If mySqlCommand.Connection IsNot Nothing Then mySqlCommand.Connection.Close()
            mySqlCommand.Dispose()
        End Try
    End Sub

    Public Sub selectTaxesTaxes(ByVal pinvoiceid As Integer)
        Dim mySqlCommand As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' Clearing here discards the rows selectInvoiceTaxes just added to this same table, so
            ' after showreport dtTaxes1 holds a single copy of the invoice's taxes.
            DsInvoice.dtTaxes1.Clear()
            If mycon.connect Then
                With mySqlCommand
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = mySqlCommand
                MySqlDataAdapter1.Fill(DsInvoice.dtTaxes1)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            mySqlCommand.Parameters.Clear()
            If mySqlCommand.Connection IsNot Nothing Then mySqlCommand.Connection.Close()
            mySqlCommand.Dispose()
        End Try
    End Sub
    Public Sub taxes()
        Dim mySqlCommand As New MySqlCommand
        Try
            If mycon.connect Then
                With mySqlCommand
                    .Connection = mycon._cn
                    .CommandText = "select * from taxTables"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mySqlCommand
                ' Adds every taxTables row to dtTaxes1 without clearing the table first.
                MySqlDataAdapter1.Fill(DsInvoice.dtTaxes1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mySqlCommand.Connection IsNot Nothing Then mySqlCommand.Connection.Close()
            mySqlCommand.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim mysqlCommand As New MySqlCommand
        Try
            If mycon.connect Then
                With mysqlCommand
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mysqlCommand
                ' Cleared only once connected, so a failed connection keeps the previous company
                ' rows.
                DsReports.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(DsReports.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mysqlCommand.Connection IsNot Nothing Then mysqlCommand.Connection.Close()
            mysqlCommand.Dispose()
        End Try
    End Sub
    Private Sub loadInvoiceCurrency()
        ' The constructor receives _invoiceid; every other argument is Nothing, an empty string, 0
        ' or False.
        Dim mycurrencyinvoice As clientinvoice = New clientinvoice(_invoiceid, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 0, False, Nothing)
        Dim mydata As ArrayList = mycurrencyinvoice.ClientinvoiceCurrency()
        ' The rate is the third item of the returned list. An empty list falls back to a rate of
        ' 1.
        If mydata.Count > 0 Then
            curRate = mydata(2)
        ElseIf mydata.Count = 0 Then
            curRate = 1
        End If

        Dim myColumn As System.Data.DataColumn = DsInvoiceDetail.Tables("dtCurRate").Columns(0)
        ' NewRow returns a detached row, so creating it before Clear is harmless. After Add, the
        ' table holds exactly this one row.
        Dim myDatarow As DataRow = DsInvoiceDetail.Tables("dtCurRate").NewRow
        DsInvoiceDetail.dtCurRate.Clear()

        myDatarow("curRate") = curRate

        DsInvoiceDetail.dtCurRate.Rows.Add(myDatarow)
    End Sub
    Public Sub Dates()
        Try

        Catch ex As Exception

        Finally

        End Try
    End Sub
    Private _clientid As Integer
    ''' <summary>
    ''' Set by loadInvoiceCurrency; it is 0 until then.
    ''' </summary>
    Dim curRate As Decimal

    ''' <summary>
    ''' Loads all tables before refreshing, so the viewer renders with data.
    ''' </summary>
    Private Sub UIInvoiceCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        showreport()
        ReportViewer1.RefreshReport()
    End Sub
End Class
