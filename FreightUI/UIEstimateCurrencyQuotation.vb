' Loads every table behind an estimate's currency quotation report into typed datasets, then lets
' the form's two report viewers render them. Each loader builds its own MySqlCommand on the shared
' mycon connection, assigns it to the one shared MySqlDataAdapter1 as its SelectCommand, and fills
' a single table. showreport runs the loaders in a fixed order, and the form's Load handler calls
' it before refreshing either viewer. The ids given to the constructor are the only input, and
' they are read by every query that takes a parameter.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIEstimateCurrencyQuotation
    Private mycon As New conn
    Private _clientid As Integer
    ''' <summary>
    ''' Passed as the estimate id to the stored procedures; it stays 0 when the parameterless
    ''' constructor is used, so queries then run for estimate 0.
    ''' </summary>
    Private _invoiceid As Integer = 0
    ''' <summary>
    ''' Paired with _clientid to narrow the client credits query.
    ''' </summary>
    Private _HseID As Integer
    Private curRate As Decimal
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' invID is the estimate to report on, clID and hsID pick the client credit rows; all three are
    ''' stored before Load fires, because showreport reads them then.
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
    ''' Gathers every table the reports need: company details, client credits, the estimate header,
    ''' its taxes and levies, line details, containers, the estimate's currency, the full currency
    ''' list, and finally the current user's name. dtInvoice is only cleared here and is not
    ''' refilled by any method in this class.
    ''' </summary>
    Public Sub showreport()

        DsInvoice.dtInvoice.Clear()

        companydetails()

        loadclientcredits()
        fillDT(_invoiceid)
        selectInvoiceTaxes(_invoiceid)

        selectInvoiceLevies(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        fillContainersDT(_invoiceid)
        currency()
        LocalCurrency()

        sysUser()
    End Sub

    ''' <summary>
    ''' Fills dtPackageItems for the stored estimate id; showreport does not call it, so it runs
    ''' only when a caller invokes it directly.
    ''' </summary>
    Public Sub selectPackages()
        Dim cmd As New MySqlCommand

        Try
            DsFreight.dtPackageItems.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectEstimatePackages"
                    .CommandType = CommandType.StoredProcedure
                    ' Uses the field, not a parameter, so it always queries the estimate given to
                    ' the constructor.
                    .Parameters.AddWithValue("pEstimateID", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DsFreight.dtPackageItems)
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Puts exactly one row holding myUserFullName into dtUser, clearing the table first so
    ''' repeated calls never stack user rows.
    ''' </summary>
    Private Sub sysUser()

        Dim cmd As New MySqlCommand
        dsPettyCash.dtUser.Clear()
        Try
            Dim colRO As DataColumn
            Dim row1 As DataRow
            colRO = dsPettyCash.Tables("dtUser").Columns(0)
            row1 = dsPettyCash.Tables("dtUser").NewRow
            row1("user") = myUserFullName
            dsPettyCash.dtUser.Rows.Add(row1)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Loads the estimate's levies into dtLevies, replacing any rows from an earlier call because
    ''' the table is cleared first.
    ''' </summary>
    Public Sub selectInvoiceLevies(ByVal pEstimateID As Integer)

        Dim cmd As New MySqlCommand
        Try
            DsInvoice.dtLevies.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectEstimateLevies"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateID", pEstimateID)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DsInvoice.dtLevies)
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The parameter shadows the field of the same name, so the id passed in is used; showreport
    ''' passes the field's value.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Integer)

        Dim cmd As New MySqlCommand
        ' Cleared before connecting, so if connect returns False the table stays empty instead of
        ' keeping stale rows.
        DsInvoice.dtInvoiceCurrency.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "estimatebyClientCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid1", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                ' Fill sits inside the If here, so nothing is queried without a connection.
                MySqlDataAdapter1.Fill(DsInvoice.dtInvoiceCurrency)
            End If
        Catch ex As Exception
            ' Unlike the other loaders, a failure here is shown to the user in a message box.
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the estimate's tax rows into dtTaxes1 for the given id.
    ''' </summary>
    Public Sub selectInvoiceTaxes(ByVal pinvoiceid As Integer)

        Dim cmd As New MySqlCommand
        Try
            DsInvoice.dtTaxes1.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectestimateTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateID", pinvoiceid)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DsInvoice.dtTaxes1)
        Catch ex As Exception

        Finally

            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads line items into dtEstimateDetails for the given id.
    ''' </summary>
    Public Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)

        Dim cmd As New MySqlCommand
        Try
            DsInvoiceDetail.dtEstimateDetails.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectestimatedetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid", pinvoiceid)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DsInvoiceDetail.dtEstimateDetails)
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reads every row of companydetails with no filter.
    ''' </summary>
    Private Sub companydetails()

        Dim cmd As New MySqlCommand
        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Cleared only after the command is set up but before Fill, so the table ends up
            ' holding just this query's rows.
            DsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the credit rows whose client and house both match the constructor's ids; an id left at
    ''' 0 selects only rows stored with 0.
    ''' </summary>
    Private Sub loadclientcredits()

        Dim cmd As New MySqlCommand
        Try
            ' dtcredits is not cleared first, so repeated calls add to its rows.
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    ' The ids go in as named parameters rather than being joined into the SQL
                    ' text.
                    .CommandText = "select * from clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _HseID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DsInvoice.dtcredits)
        Catch ex As Exception

        Finally

            cmd.Dispose()
        End Try
    End Sub

    Private Sub loadInvoiceCurrency()

        Dim inv As New clientinvoice(_invoiceid, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
        Dim thisInvoice As ArrayList = inv.ClientinvoiceCurrency
        If thisInvoice.Count > 0 Then
            curRate = thisInvoice(2)
        ElseIf thisInvoice.Count = 0 Then
            curRate = 1
        End If
        Dim colRO As DataColumn
        Dim row1 As DataRow
        colRO = DsInvoiceDetail.Tables("dtCurRate").Columns(0)
        row1 = DsInvoiceDetail.Tables("dtCurRate").NewRow
        DsInvoiceDetail.dtCurRate.Clear()
        row1("curRate") = curRate
        DsInvoiceDetail.dtCurRate.Rows.Add(row1)
    End Sub

    Public Sub Dates()

        Try
        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Fills dtContainers with the containers tied to the estimate; the parameter shadows the
    ''' field, as in fillDT.
    ''' </summary>
    Public Sub fillContainersDT(ByVal _invoiceid As Integer)

        Dim cmd As New MySqlCommand
        Try
            DsReports.dtContainers.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersestimate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid", _invoiceid)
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
    ''' Every table must be loaded before the viewers refresh, so showreport runs first.
    ''' </summary>
    Private Sub UIInvoiceCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        showreport()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub
    ''' <summary>
    ''' Loads the currency recorded for the stored estimate into DsFreight.dtCurrency, a separate
    ''' table from the one LocalCurrency fills.
    ''' </summary>
    Public Sub currency()

        Dim cmd As New MySqlCommand
        Try
            DsFreight.dtCurrency.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectEstimateCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Copies every row of the Currency table into DsInvoice.dtCurrency with no filter.
    ''' </summary>
    Public Sub LocalCurrency()

        Dim cmd As New MySqlCommand
        Try
            DsInvoice.dtCurrency.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "Select * from Currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DsInvoice.dtCurrency)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub


End Class
