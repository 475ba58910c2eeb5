''' <summary>
''' Builds a transport invoice report for one invoice and its client by loading several typed
''' datasets from MySQL and then refreshing a ReportViewer. The form's Load handler calls
''' showreport, which clears the invoice header table and then runs a fixed sequence of loaders.
''' Each loader connects through mycon, points the single MySqlDataAdapter1 at a new command, fills
''' one table and closes the connection in Finally. The invoice and client ids come from the
''' two-argument constructor and are read by the loaders, so they must be set before the form loads.
''' Exceptions inside a loader are caught and discarded, leaving that table as it stood after any
''' clearing.
''' </summary>
Public Class UIInvoiceTransport
    ''' <summary>
    ''' Shared connection wrapper. Every loader calls connect before querying and closes the
    ''' underlying connection when it finishes, so each loader opens it anew.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Invoice whose rows are loaded; it stays 0 when the parameterless constructor is used.
    ''' </summary>
    Private _invoiceid As Int32 = 0
    ''' <summary>
    ''' Exchange rate that loadInvoiceCurrency writes into the dtCurRate table.
    ''' </summary>
    Dim curRate As Decimal
    Dim _clientid As Integer
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Stores the invoice and client ids that showreport and loadclientcredits later pass to the
    ''' queries.
    ''' </summary>
    Public Sub New(ByVal invID As Int32, clID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
    End Sub
    Sub showreport()
        ' fillDT does not clear dtInvoiceCurrency itself, so the table is cleared here to keep a
        ' second run from appending another copy of the header rows.
        Me.dsReports.dtInvoiceCurrency.Clear()
        Call companydetails()
        Call loadclientcredits()
        Call currencySymbol()
        Call fillDT(_invoiceid)
        Call fillDTInvoicedetails(_invoiceid)
        Call selectInvoiceLevies(_invoiceid)

        Call selectInvoiceTaxes(_invoiceid)
        Call fillInvoiceDiscounts(_invoiceid)
        Call loadBanks()
    End Sub
    ''' <summary>
    ''' Loads the tax rows for the invoice into dtTaxes1 through a stored procedure. The table is
    ''' cleared first, so if connect returns False the report shows no taxes.
    ''' </summary>
    Sub selectInvoiceTaxes(ByVal pinvoiceid As Int32)
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand
        cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DsInvoice.dtTaxes1.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxesTransport1"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsInvoice.dtTaxes1)
            End If
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            ' The connection closed here is mycon._cn, which every loader shares, so the next
            ' loader relies on mycon.connect to reopen it.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern as selectInvoiceTaxes, filling dtLevies from the levies procedure.
    ''' </summary>
    Sub selectInvoiceLevies(ByVal pinvoiceid As Int32)
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand
        cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DsInvoice.dtLevies.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceLeviesTransport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsInvoice.dtLevies)
            End If
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' The parameter shadows the field of the same name, so the caller decides which invoice is
    ''' loaded; showreport passes the field.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Int32)

        Dim cmd As MySql.Data.MySqlClient.MySqlCommand

        cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "InvoicebyClientTransport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)

                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                ' Fill appends rows because this method does not clear the table; showreport
                ' clears it beforehand.
                MySqlDataAdapter1.Fill(Me.dsReports.dtInvoiceCurrency)

            End If
        Catch ex As Exception

        Finally

            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads currency rows with a plain text query that takes no parameters. dtCurrency1 is not
    ''' cleared here, so Fill adds to any rows already present.
    ''' </summary>
    Sub currencySymbol()
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand

        cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyName currencySymbol from currency"

                    .CommandType = CommandType.Text

                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsReports.dtCurrency1)

            End If
        Catch ex As Exception

        Finally

            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the invoice line items into dtInvoiceDetailsCurrency after clearing it. The same
    ''' pinvoiceid parameter name is used as in the other procedures.
    ''' </summary>
    Public Sub fillDTInvoicedetails(ByVal pinvoiceid As Int32)

        Dim cmd As MySql.Data.MySqlClient.MySqlCommand

        cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsReports.dtInvoiceDetailsCurrency.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "InvoicedetailTransport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)

                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsReports.dtInvoiceDetailsCurrency)

            End If
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtTaxes1 like selectInvoiceTaxes but from the selectInvoiceTaxes procedure. Because
    ''' both methods clear and refill the same table, whichever runs last decides its contents.
    ''' </summary>
    Sub selectTaxesTaxes(ByVal pinvoiceid As Int32)

        Dim cmd As MySql.Data.MySqlClient.MySqlCommand

        cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DsInvoice.dtTaxes1.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)

                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsInvoice.dtTaxes1)

            End If
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Loads the payment terms for an invoice into dtInvoiceTerms, clearing the table first.
    ''' </summary>
    Sub selectinvoiceterm(ByVal pinvoiceid As Int32)
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand

        cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsReports.dtInvoiceTerms.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectinvoiceterm"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)

                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsReports.dtInvoiceTerms)

            End If
        Catch ex As Exception
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Reads every row of companydetails for the report heading. No filter is applied, so the table
    ''' holds whatever rows exist.
    ''' </summary>
    Private Sub companydetails()

        Dim cmd As MySql.Data.MySqlClient.MySqlCommand

        cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                ' Clearing happens only after a successful connect, so a failed connect leaves
                ' earlier company rows in place.
                Me.dsReports.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsReports.dtCompanyDetails)

            End If
        Catch ex As Exception

        Finally

            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Totals the client's credits into dtcredits, using the _clientid set by the constructor.
    ''' </summary>
    Private Sub loadclientcredits()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try


            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    ' IFNULL turns the NULL sum for a client with no credit rows into 0. For
                    ' example, a client with credits of 50 and 25 yields a single row with credit
                    ' 75.
                    .CommandText = "select IFNULL(sum(credit),0) credit from clientcredits where clientid = @pclientid"
                    .Parameters.AddWithValue("@pclientid", _clientid)
                End With

                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsInvoice.dtcredits)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Builds a clientinvoice for the current invoice, with every other argument empty. It then
    ''' reads that object's ClientinvoiceCurrency list to get the rate stored in dtCurRate.
    ''' </summary>
    Private Sub loadInvoiceCurrency()

        Dim lclientinvoice As New LansaVex.clientinvoice(_invoiceid,
                                                           Nothing, Nothing, Nothing, Nothing,
                                                           "", Nothing, "",
                                                           "", Nothing, Nothing, "", Nothing, Nothing,
                                                           Nothing, Nothing, Nothing, Nothing, Nothing,
                                                           Nothing, Nothing, Nothing, Nothing, Nothing,
                                                           Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing)
        Dim larray As ArrayList = lclientinvoice.ClientinvoiceCurrency

        ' Element index 2 of the list is taken as the rate. An empty list falls back to a rate of
        ' 1.
        If larray.Count > 0 Then
            curRate = larray(2)
        ElseIf larray.Count = 0 Then
            curRate = 1
        End If
        Dim dt As DataColumn = Me.dsReports.Tables("dtCurRate").Columns(0)
        Dim dr As DataRow
        ' NewRow only creates a detached row, so clearing the table afterwards does not remove it.
        ' The table ends holding exactly this one row.
        dr = Me.dsReports.Tables("dtCurRate").NewRow()
        Me.dsReports.dtCurRate.Clear()
        dr.Item("curRate") = curRate
        Me.dsReports.dtCurRate.Rows.Add(dr)
    End Sub
    ''' <summary>
    ''' The body is empty, so calling it has no effect.
    ''' </summary>
    Sub Dates()
        Try
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Loads the invoice's total discount into dtDiscount after clearing it.
    ''' </summary>
    Sub fillInvoiceDiscounts(ByVal _invoiceid As Int32)
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand

        cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsReports.dtDiscount.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsReports.dtDiscount)

            End If
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Data is loaded before RefreshReport so that the viewer renders the filled tables.
    ''' </summary>
    Private Sub UIInvoiceCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        showreport()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Loads bank names into DAccounting.dtBankName. The procedure takes no parameters, so the
    ''' result does not depend on the invoice.
    ''' </summary>
    Private Sub loadBanks()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DAccounting.dtBankName.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankInvoice"
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DAccounting.dtBankName)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
End Class
