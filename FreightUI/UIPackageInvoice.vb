' Loads every table a package invoice report needs and then refreshes the form's report viewer.
' The constructor stores the invoice, client and house ids, and on form load showreport calls a
' fixed sequence of loaders. Most loaders build a MySQL command, point the one shared adapter at
' it, fill one typed table, and close the connection in their Finally block. Most queries are
' stored procedures keyed by the invoice id, while company details and client credits use text
' queries. A failing loader shows its error in a message box and the sequence carries on, so the
' report can render with some tables empty.
Imports LansaVex

Public Class UIPackageInvoice

    ''' <summary>
    ''' One connection helper shared by every loader; each loader calls connect() and then closes
    ''' the connection itself through cmd.Connection.
    ''' </summary>
    Dim mycon As New conn
    Dim _clientid As Integer
    ''' <summary>
    ''' Stays 0 when the parameterless constructor is used, so every invoice-keyed query then runs
    ''' with id 0.
    ''' </summary>
    Dim _invoiceid As Integer = 0
    Dim _HseID As Integer
    ''' <summary>
    ''' curRate is set by loadInvoiceCurrency and falls back to 1 when no currency data comes back.
    ''' </summary>
    Dim curRate, eRate As Decimal
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Opens the report for a given invoice; the client and house ids are read only by
    ''' loadclientcredits.
    ''' </summary>
    Public Sub New(invID As Integer, clID As Integer, hsID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
    End Sub

    ''' <summary>
    ''' dtInvoice is cleared here because the loaders fill other tables. Every loader reassigns
    ''' MySqlDataAdapter1.SelectCommand, so the calls have to run one at a time, as they do here.
    ''' </summary>
    Public Sub showreport()
        dsInvoice.dtInvoice.Clear()
        companydetails()
        loadclientcredits()
        loadInvoiceCurrency()
        fillDT(_invoiceid)
        selectInvoiceTaxes(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        fillInvoiceDiscounts(_invoiceid)
        selectPackages()
        currency()
        loadBanks()
    End Sub
    ''' <summary>
    ''' The parameter shadows the _invoiceid field, so the value passed in, not the constructor's,
    ''' selects the rows.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsInvoice.dtOutgoingPackagesInvoice.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "InvoicebyClientCurrencyWarehouse"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With

                ' The adapter is shared, and assigning SelectCommand replaces whatever query the
                ' previous loader left on it.
                MySqlDataAdapter1.SelectCommand = cmd

                MySqlDataAdapter1.Fill(dsInvoice.dtOutgoingPackagesInvoice)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' If connect() returned False the command was never given a connection, so the close
            ' is skipped and only Dispose runs.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as fillDT, but the parameters are also cleared in Finally before the command is
    ''' disposed.
    ''' </summary>
    Public Sub selectInvoiceTaxes(ByVal pinvoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            dsInvoice.dtTaxes1.Clear()
            If mycon.connect() Then
                With cmd

                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxesCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtTaxes1)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reads the field rather than a parameter, so it always uses the id from the constructor.
    ''' </summary>
    Public Sub selectPackages()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            dsFreight.dtPackageItems.Clear()
            If mycon.connect() Then
                With cmd

                    .Connection = mycon._cn
                    .CommandText = "selectInvoicePackages"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtPackageItems)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Public Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsInvoiceDetail.dtCurrencyInvoiceDetail.Clear()
            If mycon.connect() Then
                With cmd

                    .Connection = mycon._cn
                    .CommandText = "InvoicedetailCurrencyWarehouse"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoiceDetail.dtCurrencyInvoiceDetail)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try


    End Sub
    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    ' A text query with no filter, so every row of companydetails lands in
                    ' dtCompanyDetails.
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub loadclientcredits()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    ' Parameterised with the constructor's ids; a row must match both the client
                    ' and the house to be loaded.
                    .CommandText = "select * from clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _HseID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtcredits)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub loadInvoiceCurrency()
        ' Only the invoice id comes from this form; every other argument is passed as zero, an
        ' empty string, Nothing, False or Date.MinValue.
        Dim c As New clientinvoice(_invoiceid, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, 0D, Nothing, Nothing, Nothing, Date.MinValue, 0D, Nothing, Nothing, 0D, 0D, Date.MinValue, Nothing, 0D, Nothing, "", 0, False, Nothing)
        Dim arr As ArrayList
        ' The rate is read from the third element (index 2) of the returned ArrayList.
        arr = c.ClientinvoiceCurrency
        ' For example, a list whose third item is 1.25 gives curRate 1.25, while an empty list
        ' takes the branch below and gives 1.
        If arr.Count > 0 Then
            curRate = arr(2)
        ElseIf arr.Count = 0 Then
            curRate = 1
        End If

        Dim cl As DataColumn = dsInvoiceDetail.Tables("dtCurRate").Columns(0)
        ' The row is created from the table's schema before Clear; it isn't attached yet, so
        ' clearing leaves it intact and the table ends with exactly one rate row.
        Dim drt As DataRow = dsInvoiceDetail.Tables("dtCurRate").NewRow
        dsInvoiceDetail.dtCurRate.Clear()
        drt("curRate") = curRate
        dsInvoiceDetail.dtCurRate.Rows.Add(drt)
    End Sub
    Sub Dates()
        Try

        Catch ex As Exception

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' The parameter shadows the _invoiceid field; the passed value is the one sent to the
    ''' procedure.
    ''' </summary>
    Public Sub fillInvoiceDiscounts(_invoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' The discount table lives in DAccounting rather than dsInvoice, so it's cleared
            ' separately from the invoice tables.
            DAccounting.dtDiscount.Clear()
            If mycon.connect() Then
                With cmd

                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DAccounting.dtDiscount)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Not part of showreport's sequence, so dtContainers is filled only when a caller invokes this
    ''' directly.
    ''' </summary>
    Public Sub fillContainersDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsReports.dtContainers.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersInvoice"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtContainers)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the form first loads: every table is filled synchronously before RefreshReport, so
    ''' the viewer renders with the data already in place.
    ''' </summary>
    Private Sub UIInvoiceCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        showreport()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Fills dtCurrency for the invoice; this is separate from the single rate that
    ''' loadInvoiceCurrency writes to dtCurRate.
    ''' </summary>
    Public Sub currency()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsFreight.dtCurrency.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectInvoiceCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pInvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Takes no parameters, so the bank list is the same for every invoice.
    ''' </summary>
    Private Sub loadBanks()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DAccounting.dtBankName.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankInvoice"
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DAccounting.dtBankName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
End Class
