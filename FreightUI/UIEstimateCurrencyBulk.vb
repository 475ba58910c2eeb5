' Loads one estimate's data into several typed datasets and shows it in a ReportViewer, in the
' estimate's currency. The constructor stores the estimate, client and house ids in fields.
' showreport then runs a chain of loaders; each clears one table, connects through the shared
' helper, points the shared MySqlDataAdapter1 at a new command and fills that table. Because every
' loader reassigns the same adapter's SelectCommand, they run one after another and never
' together. The tables load when the form loads and again when the viewer refreshes, each time
' followed by RefreshReport so the viewer redraws from the new rows.
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Public Class UIEstimateCurrencyBulk
    ''' <summary>
    ''' Connection helper shared by every loader: connect is checked before each command, and its
    ''' _cn becomes that command's connection.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Private _clientid As Integer
    ''' <summary>
    ''' Starts at 0, and the parameterless constructor leaves it there, so a form built that way
    ''' queries estimate id 0.
    ''' </summary>
    Dim _invoiceid As Integer = 0
    Dim _HseID As Integer
    ''' <summary>
    ''' Set only in loadInvoiceCurrency, which writes it as the single row of dtCurRate.
    ''' </summary>
    Dim curRate As Decimal
    Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' invID is passed to every estimate query, while clID and hsID are used only by the client
    ''' credits query.
    ''' </summary>
    Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal hsID As Integer)
        InitializeComponent()
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
    End Sub
    ''' <summary>
    ''' Runs on first load and again on each viewer refresh. companydetails, loadclientcredits and
    ''' fillDT clear their tables first, so on a refresh their new rows replace the rows
    ''' already loaded.
    ''' </summary>
    Sub showreport()
        DsInvoice.dtInvoice.Clear()
        companydetails()
        loadclientcredits()
        fillDT(_invoiceid)
        ' None of these loaders reads another's results, so their order among themselves does not
        ' matter; what matters is that all of them finish before the caller runs RefreshReport.
        selectInvoiceTaxes(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        SelectEstimateCallDischarged()
        EstimateBankRate()
        loadBanks()
        selectEmployee()
        fillContainersDT(_invoiceid)
        currency()
        selectPackages()

    End Sub

    ''' <summary>
    ''' Fills dtPackageItems from selectEstimatePackages for the current estimate. The table is
    ''' cleared before connecting, so when the query throws, the Catch ignores it and the table
    ''' stays empty instead of keeping rows from an earlier load.
    ''' </summary>
    Public Sub selectPackages()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsFreight.dtPackageItems.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectEstimatePackages"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateID", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsFreight.dtPackageItems)
        Catch ex As Exception

        Finally
            ' Finally runs whether Fill succeeded or threw. It closes the connection that connect
            ' opened and disposes the command; Connection is still Nothing only when connect
            ' returned False.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills dtEmployee with the employee rows that SelectEstimateEmployee returns for the current
    ''' estimate.
    ''' </summary>
    Public Sub selectEmployee()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsReports.dtEmployee.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectEstimateEmployee"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateID", _invoiceid)

                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsReports.dtEmployee)
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' The parameter hides the field of the same name, so the query uses the value passed in;
    ''' showreport passes the field itself, so the two agree on that path.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DsInvoice.dtInvoiceCurrency.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "estimatebyClientCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid1", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DsInvoice.dtInvoiceCurrency)

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the estimate's tax lines into dtTaxes1 from selectestimateTaxesCurrency, keyed by the
    ''' id passed in rather than the field.
    ''' </summary>
    Public Sub selectInvoiceTaxes(ByVal pinvoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand()
        Try
            DsInvoice.dtTaxes1.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectestimateTaxesCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateID", pinvoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsInvoice.dtTaxes1)
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the estimate's detail lines, in the estimate currency, into dtInvoiceDetailsCurrency.
    ''' </summary>
    Public Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsInvoiceDetail.dtInvoiceDetailsCurrency.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "estimatedetailCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid", pinvoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsInvoiceDetail.dtInvoiceDetailsCurrency)
        Catch ex As Exception

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' Plain-text query with no filter, so dtCompanyDetails receives every row of companydetails.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Here the clear comes after the command is set up instead of first, but the table is
            ' still emptied before Fill, so a refresh does not duplicate company rows.
            DsFreight.dtCompanyDetails.Clear()
            Me.MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Parameterised text SQL binds the client and house ids from the constructor, so only credits
    ''' matching both ids are loaded into dtcredits.
    ''' </summary>
    Private Sub loadclientcredits()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsInvoice.dtcredits.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _HseID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsInvoice.dtcredits)
        Catch ex As Exception
        Finally
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Builds a clientinvoice for the current id, passing placeholder values for every other
    ''' argument, and reads its currency list. A non-empty list supplies the rate from its element
    ''' at index 2. An empty list gives a rate of 1.
    ''' </summary>
    Private Sub loadInvoiceCurrency()
        Dim invoice As New LansaVex.clientinvoice(_invoiceid, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
        Dim invcurList As ArrayList = invoice.ClientinvoiceCurrency()
        If invcurList.Count > 0 Then
            curRate = invcurList(2)
        ElseIf invcurList.Count = 0 Then
            curRate = 1
        End If
        Dim c1 As DataColumn = DsInvoiceDetail.Tables("dtCurRate").Columns(0)

        ' NewRow returns a detached row built from the table's schema, so the Clear that follows
        ' does not remove it. After Add, dtCurRate holds exactly one row carrying curRate.
        Dim r As DataRow = DsInvoiceDetail.Tables("dtCurRate").NewRow
        Me.DsInvoiceDetail.dtCurRate.Clear()
        r("curRate") = curRate
        DsInvoiceDetail.dtCurRate.Rows.Add(r)
    End Sub

    Sub Dates()
        Try

        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Fills dtInvoiceBankRate from SelectEstimateBankCharge for the current estimate.
    ''' </summary>
    Public Sub EstimateBankRate()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsInvoice.dtInvoiceBankRate.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectEstimateBankCharge"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateID", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsInvoice.dtInvoiceBankRate)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Takes no parameter, so dtBankName receives every row that selectBankInvoice returns,
    ''' whatever the estimate.
    ''' </summary>
    Private Sub loadBanks()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DAccounting.dtBankName.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBankInvoice"
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DAccounting.dtBankName)
        Catch ex As Exception
        Finally
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtTonnageDischarged from SelectEstimateCallDischarged for the current estimate.
    ''' </summary>
    Public Sub SelectEstimateCallDischarged()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsInvoice.dtTonnageDischarged.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectEstimateCallDischarged"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateID", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsInvoice.dtTonnageDischarged)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' As in fillDT, the parameter hides the field, so the container rows come from the id passed
    ''' in.
    ''' </summary>
    Public Sub fillContainersDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsReports.dtContainers.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersestimate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsReports.dtContainers)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' On form load, every table is filled first and then RefreshReport renders the report.
    ''' Reversing the two would render the report before its data is loaded.
    ''' </summary>
    Private Sub UIInvoiceCurrency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        showreport()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Fills dtCurrency with the currency rows that SelectEstimateCurrency returns for the current
    ''' estimate.
    ''' </summary>
    Sub currency()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsFreight.dtCurrency.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectEstimateCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateid", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsFreight.dtCurrency)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' On a viewer refresh, every table is reloaded from the database before the report is redrawn,
    ''' so the refreshed report reflects current data.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh
        showreport()
        ReportViewer1.RefreshReport()
    End Sub
End Class
