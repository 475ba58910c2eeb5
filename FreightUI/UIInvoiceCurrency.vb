' Loads every table one invoice report needs into the form's typed datasets, then refreshes two
' report viewers to show the invoice in its currency. On Load, showreport runs each loader in a
' fixed sequence. Each loader points the shared MySqlDataAdapter1 at a stored procedure or query,
' fills its own table and closes the shared connection in Finally. The invoice, client and house
' ids are set only by the three-argument constructor and are read from fields or passed in as
' arguments. The exchange rate comes from clientinvoice and is stored as the single row of
' dtCurRate.
Imports LansaVex

Public Class UIInvoiceCurrency
    ''' <summary>
    ''' Every loader uses this one conn, and each closes mycon._cn in its Finally, so each loader
    ''' calls mycon.connect again before it runs its command.
    ''' </summary>
    Dim mycon As New conn
    Dim _clientid As Integer
    ''' <summary>
    ''' Starts at 0, so a form made with the parameterless constructor queries invoice 0.
    ''' </summary>
    Dim _invoiceid As Integer = 0
    Dim _HseID As Integer
    Dim curRate As Decimal
    Dim eRate As Decimal

    ''' <summary>
    ''' Leaves the invoice, client and house ids at 0; all loaders then run with those zero ids.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' These ids feed every loader, so they must be set before Load fires.
    ''' </summary>
    Public Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal hsID As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' The loaders run one after another on the same adapter. Each catches its own exception and
    ''' shows a message box, so one failed load does not stop the later ones. The exception is
    ''' loadInvoiceCurrency, which has no Try, so its exceptions leave this method.
    ''' </summary>
    Public Sub showreport()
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
    Public Sub selectInvoiceLevies1(ByVal pinvoiceid As Integer)
        Dim cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try

            Me.dsInvoice.dtLevies.Clear()
            ' If connect returns False, the table stays empty because it was cleared above, and no
            ' message is shown.
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceLevies"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                ' The adapter is shared by all loaders, so its SelectCommand is replaced before
                ' each Fill.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtLevies)
            End If
        Catch ex As Exception
            ' Errors from connecting, running the procedure or filling are shown and swallowed,
            ' and the caller continues with whatever the table holds.
            MsgBox(ex.Message)
        Finally
            cmd.Parameters.Clear()
            ' cmd.Connection is still Nothing when connect failed, because it is only assigned
            ' inside the If, so this check is needed before Close.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' The parameter shadows the _invoiceid field. The procedure's parameter here is pinvoiceid1,
    ''' and the name added must match the procedure's declared parameter.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Integer)
        Dim cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try

            Me.dsInvoice.dtInvoiceCurrency.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclientCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtInvoiceCurrency)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Fills dtTaxes1 with the tax rows for the given invoice through the selectInvoiceTaxes
    ''' procedure.
    ''' </summary>
    Public Sub selectInvoiceTaxes(ByVal pinvoiceid As Integer)
        Dim cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try

            Me.dsInvoice.dtTaxes1.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtTaxes1)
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
    ''' Fills dtLevies for the given invoice. The table is cleared first, so repeated calls replace
    ''' rather than add rows.
    ''' </summary>
    Public Sub selectInvoiceLevies(ByVal pinvoiceid As Integer)
        Dim cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try

            Me.dsInvoice.dtLevies.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceLevies"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtLevies)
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
    ''' Unlike the loaders that take an argument, this one reads the _invoiceid field directly.
    ''' </summary>
    Public Sub selectPackages()
        Dim cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try

            Me.dsFreight.dtPackageItems.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoicePackages"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsFreight.dtPackageItems)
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
    ''' Fills the currency-specific invoice line table in dsInvoiceDetail for the given invoice.
    ''' </summary>
    Public Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try

            Me.dsInvoiceDetail.dtInvoiceDetailsCurrency.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicedetailCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsInvoiceDetail.dtInvoiceDetailsCurrency)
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
    ''' Takes no id and loads every row of companydetails. The table is cleared only after a
    ''' successful connect, so if connect fails the earlier rows remain.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Me.dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Selects credits matching both the client and the house id. dtcredits is not cleared first,
    ''' so rows already in it stay when this runs again.
    ''' </summary>
    Private Sub loadclientcredits()
        Dim cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try

            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    ' Named @ parameters are bound to the constructor's ids rather than
                    ' concatenated into the SQL text.
                    .CommandText = "select * from clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _HseID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Works out the invoice's exchange rate and stores it as the only row of dtCurRate for the
    ''' report to use. It has no Try, so any exception here propagates out of showreport.
    ''' </summary>
    Private Sub loadInvoiceCurrency()
        ' Only _invoiceid carries a meaningful value. The other arguments are zeros, empty
        ' strings, Nothing or Date.MinValue, and ClientinvoiceCurrency is called on the result.
        Dim clientinvoice As New clientinvoice(_invoiceid, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, 0D, Nothing, Nothing, Nothing, Date.MinValue, 0D, Nothing, Nothing, 0D, 0D, Date.MinValue, Nothing, 0D, Nothing, "", 0, False, Nothing)
        Dim invoiceresults As ArrayList = clientinvoice.ClientinvoiceCurrency()
        Dim prowst As Integer
        ' A non-empty result must hold at least three items, because the rate is read from index
        ' 2. For example, a list whose third item is 1.35 gives curRate 1.35, and an empty list
        ' gives a rate of 1.
        If invoiceresults.Count > 0 Then
            curRate = CDec(invoiceresults(2))
        ElseIf invoiceresults.Count = 0 Then
            curRate = 1
        End If
        Dim dc As DataColumn
        dc = Me.dsInvoiceDetail.Tables("dtCurRate").Columns(prowst)
        Dim dr As DataRow
        ' The row is created before Clear. Clear removes rows but keeps the columns, so the new
        ' row can still be added afterwards, and dtCurRate ends with exactly one row.
        dr = Me.dsInvoiceDetail.Tables("dtCurRate").NewRow
        Me.dsInvoiceDetail.dtCurRate.Clear()
        dr("curRate") = curRate
        Me.dsInvoiceDetail.dtCurRate.Rows.Add(dr)
    End Sub
    Public Sub Dates()
        Try

        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' The parameter shadows the field. The procedure returns the invoice's discount total into
    ''' DAccounting.dtDiscount.
    ''' </summary>
    Public Sub fillInvoiceDiscounts(ByVal _invoiceid As Integer)
        Dim cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try

            Me.DAccounting.dtDiscount.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DAccounting.dtDiscount)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the container rows for the invoice into DsReports.dtContainers through
    ''' selectOceanmasterContainersInvoice.
    ''' </summary>
    Public Sub fillContainersDT(ByVal _invoiceid As Integer)
        Dim cmd = New MySql.Data.MySqlClient.MySqlCommand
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
    ''' The viewers are refreshed only after showreport has filled the tables, so they render the
    ''' loaded data rather than empty tables.
    ''' </summary>
    Private Sub UIInvoiceCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        showreport()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub
    ''' <summary>
    ''' Fills dtCurrency with the currency row for the invoice held in the _invoiceid field.
    ''' </summary>
    Public Sub currency()
        Dim cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsFreight.dtCurrency.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectInvoiceCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pInvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtBankName with the bank linked to the invoice in the _invoiceid field. CommandType is
    ''' set before CommandText here, and the order has no effect because both are set before Fill.
    ''' </summary>
    Private Sub loadBanks()
        Dim cmd = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DAccounting.dtBankName.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectInvoiceBankByInvoiceId"
                    .Parameters.AddWithValue("pInvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DAccounting.dtBankName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
End Class
