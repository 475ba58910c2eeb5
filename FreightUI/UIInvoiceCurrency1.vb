' Loads one invoice's data from MySQL into the typed datasets behind ReportViewer1 and refreshes
' the report when the form loads. The constructor stores the invoice, client and house ids, and
' the Load handler runs showreport, which calls each loader in a fixed sequence. Each database
' loader builds a command on the connection from mycon, assigns it to the shared MySqlDataAdapter1
' and fills one table. Exceptions are caught and discarded, so a failing loader leaves its table
' empty or partly filled while the remaining loaders still run.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIInvoiceCurrency1
    ''' <summary>
    ''' Shared by every loader; its connect result decides whether a new command is built, and its
    ''' _cn supplies the connection handed to each command.
    ''' </summary>
    Dim mycon As New conn
    Dim _clientid As Integer
    ''' <summary>
    ''' Starts at 0, so a form built with the parameterless constructor passes 0 as the invoice id
    ''' to every invoice procedure.
    ''' </summary>
    Dim _invoiceid As Integer = 0
    Dim _HseID As Integer
    ''' <summary>
    ''' Assigned only in loadInvoiceCurrency, where it is also copied into the dtCurRate table.
    ''' </summary>
    Dim curRate As Decimal
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' _invoiceid drives the invoice procedures, while _clientid and _HseID are read only by
    ''' loadclientcredits.
    ''' </summary>
    Public Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal hsID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
    End Sub
    ''' <summary>
    ''' All report tables must be filled before the Load handler calls RefreshReport. dtInvoice is
    ''' cleared here, yet fillDT fills dtInvoiceCurrency instead.
    ''' </summary>
    Sub showreport()
        dsInvoice.dtInvoice.Clear()
        companydetails()
        loadclientcredits()
        selectPackages()
        fillDT(_invoiceid)
        selectInvoiceTaxes(_invoiceid)
        selectInvoiceLevies(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        fillInvoiceDiscounts(_invoiceid)
        fillPkgDescr(_invoiceid)
        loadBanks()
        currency()
        fillContainersDT(_invoiceid)
    End Sub
    ''' <summary>
    ''' Fills dtLevies from a stored procedure. The parameter name added here has to match the
    ''' procedure's parameter name.
    ''' </summary>
    Sub selectInvoiceLevies(ByVal pinvoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            dsInvoice.dtLevies.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceLeviesCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Fill runs even when connect returns False; the adapter then keeps whatever
            ' SelectCommand it held before.
            MySqlDataAdapter1.Fill(dsInvoice.dtLevies)
        Catch ex As Exception

        Finally
            ' Parameters are cleared before the command is disposed, and the connection is closed
            ' only if one was assigned.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reads the invoice id from the field rather than taking it as an argument, unlike the
    ''' neighbouring loaders.
    ''' </summary>
    Public Sub selectPackages()
        Dim cmd As New MySqlCommand
        Try
            dsFreight.dtPackageItems.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoicePackages"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtPackageItems)
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The parameter hides the field of the same name. The procedure's parameter is named
    ''' pinvoiceid1, not pinvoiceid.
    ''' </summary>
    Sub fillDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclientCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' No Clear precedes this Fill, so a second showreport call adds rows to
            ' dtInvoiceCurrency unless the table has a primary key, in which case the adapter
            ' merges rows that share a key.
            MySqlDataAdapter1.Fill(dsInvoice.dtInvoiceCurrency)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Fills dtTaxes1, which is cleared first so the table holds only the taxes of this invoice.
    ''' </summary>
    Sub selectInvoiceTaxes(ByVal pinvoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            dsInvoice.dtTaxes1.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxesCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtTaxes1)
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the detail lines of the invoice into a separate dataset, dsInvoiceDetail.
    ''' </summary>
    Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            dsInvoiceDetail.dtInvoiceDetailsCurrency.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicedetailCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsInvoiceDetail.dtInvoiceDetailsCurrency)
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills package descriptions and weights for the invoice through a stored procedure.
    ''' </summary>
    Sub fillPkgDescr(ByVal pinvoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            dsInvoice.dtPkgDescription.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterPkgDescriptionWeight"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtPkgDescription)
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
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
                    ' A plain text query with no parameters: it returns all rows of
                    ' companydetails. The table is cleared after the connection opens.
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Filters credits by both client and house using named @ parameters in a text query. dtcredits
    ''' is not cleared beforehand.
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
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtcredits)
        Catch ex As Exception

        Finally
            cmd.Dispose()
        End Try
    End Sub
   
    ''' <summary>
    ''' Creates a clientinvoice from the invoice id plus placeholder values and reads its
    ''' ClientinvoiceCurrency list, then stores the chosen rate as the single row of dtCurRate.
    ''' </summary>
    Private Sub loadInvoiceCurrency()
        Dim clientinvoice As New clientinvoice(_invoiceid, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
        Dim list As ArrayList = clientinvoice.ClientinvoiceCurrency
        ' The list must hold at least three items, because the rate is taken from index 2. For
        ' example, a list of id, code and 1.35 gives curRate 1.35, while an empty list gives 1.
        If list.Count > 0 Then
            curRate = CDec(list(2))
        ElseIf list.Count = 0 Then
            curRate = 1
        End If
        Dim col As DataColumn = dsInvoiceDetail.Tables("dtCurRate").Columns(0)
        Dim Currows As DataRow = dsInvoiceDetail.Tables("dtCurRate").NewRow()
        ' Clearing the table before adding the new row keeps exactly one rate row in dtCurRate.
        dsInvoiceDetail.dtCurRate.Clear()
        Currows("curRate") = curRate
        dsInvoiceDetail.dtCurRate.Rows.Add(Currows)
    End Sub
    Sub Dates()
        Try

        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Loads the invoice's total discount into DAccounting.dtDiscount. The parameter hides the
    ''' field.
    ''' </summary>
    Sub fillInvoiceDiscounts(ByVal _invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtDiscount.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DAccounting.dtDiscount)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the container rows for the invoice into DsReports.dtContainers.
    ''' </summary>
    Sub fillContainersDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try

            DsReports.dtContainers.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersInvoice"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DsReports.dtContainers)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The procedure takes no parameters, so every invoice receives the same bank rows. The Finally
    ''' block disposes the command.
    ''' </summary>
    Private Sub loadBanks()
        Dim cmd As New MySqlCommand
        Try

            DAccounting.dtBankName.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBankInvoice"
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DAccounting.dtBankName)
        Catch ex As Exception

        Finally
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs once when the form loads. The data is fetched before RefreshReport so the report
    ''' renders with the filled tables.
    ''' </summary>
    Private Sub UIInvoiceCurrency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        showreport()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Fills dtCurrency with the currency of the current invoice, using the _invoiceid field.
    ''' </summary>
    Public Sub currency()
        Dim cmd As New MySqlCommand
        Try
            dsFreight.dtCurrency.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectInvoiceCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pInvoiceid", _invoiceid)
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
End Class
