' Loads every data table behind a currency estimate report, then refreshes the report viewer when
' the form loads. showreport fills each table in turn from MySQL, keyed by the estimate id given
' to the constructor; the client credits query also uses the client and house ids. Each loader
' builds its own command and makes it the SelectCommand of the shared MySqlDataAdapter1, so the
' loaders must run one after another. If a query fails, its message box appears and loading
' carries on with the next table.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIEstimateCurrency
    ''' <summary>
    ''' Shared connection helper; its connect result decides whether each loader queries at all.
    ''' </summary>
    Dim mycon As New conn

    Private _clientid As Integer
    ''' <summary>
    ''' Stays 0 when the parameterless constructor is used, so every estimate query then runs with
    ''' id 0.
    ''' </summary>
    Private _invoiceid As Integer = 0
    Private _HseID As Integer
    ''' <summary>
    ''' Set only by loadInvoiceCurrency and copied into the single dtCurRate row.
    ''' </summary>
    Private curRate As Decimal
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal hsID As Integer)
        InitializeComponent()
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
    End Sub

    ''' <summary>
    ''' Clears dtInvoice and reloads every report table; UIInvoiceCurrency_Load calls it before
    ''' RefreshReport, so the report binds only after all fills finish.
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
        selectPackages()
    End Sub
    Public Sub selectPackages()
        Dim mc As New MySqlCommand
        Try
            ' DataAdapter.Fill adds rows rather than replacing them, so clearing first stops rows
            ' building up when showreport runs again.
            DsFreight.dtPackageItems.Clear()
            ' When connect returns False, the table stays cleared and no message is shown.
            If mycon.connect Then
                With mc
                    .Connection = mycon._cn
                    .CommandText = "selectEstimatePackages"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter name has to match the stored procedure's parameter name; the
                    ' value is the estimate id passed to the constructor.
                    .Parameters.AddWithValue("pEstimateID", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = mc
                ' If the query throws, the Catch shows the error and the report shows this
                ' table with no rows.
                MySqlDataAdapter1.Fill(DsFreight.dtPackageItems)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mc.Parameters.Clear()
            ' Connection is assigned only after connect succeeds, so this check skips Close when
            ' no connection was made.
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The _invoiceid parameter hides the field of the same name; showreport passes the field, so
    ''' both values are the same in that path.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Integer)
        Dim mc As New MySqlCommand
        ' Cleared before the Try, so the table is emptied even when the connection fails.
        DsInvoice.dtInvoiceCurrency.Clear()
        Try
            If mycon.connect Then
                With mc
                    .Connection = mycon._cn
                    .CommandText = "estimatebyClientCurrency"
                    .CommandType = CommandType.StoredProcedure
                    ' This procedure's parameter name ends in 1, unlike the other estimate
                    ' procedures; it must stay in step with the database definition.
                    .Parameters.AddWithValue("pestimateid1", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = mc
                MySqlDataAdapter1.Fill(DsInvoice.dtInvoiceCurrency)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Loads the estimate's tax rows into dtTaxes1 through the shared adapter, following the same
    ''' clear, connect, fill and close pattern.
    ''' </summary>
    Public Sub selectInvoiceTaxes(ByVal pinvoiceid As Integer)
        Dim mc As New MySqlCommand
        Try
            DsInvoice.dtTaxes1.Clear()
            If mycon.connect Then
                With mc
                    .Connection = mycon._cn
                    .CommandText = "selectestimateTaxesCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateID", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = mc
                MySqlDataAdapter1.Fill(DsInvoice.dtTaxes1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mc.Parameters.Clear()
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the estimate's levy rows into dtLevies in the same way as the tax loader.
    ''' </summary>
    Public Sub selectInvoiceLevies(ByVal pinvoiceid As Integer)
        Dim mc As New MySqlCommand
        Try
            DsInvoice.dtLevies.Clear()
            If mycon.connect Then
                With mc
                    .Connection = mycon._cn
                    .CommandText = "selectestimateLeviesCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateID", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = mc
                MySqlDataAdapter1.Fill(DsInvoice.dtLevies)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mc.Parameters.Clear()
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the estimate's line items into dtInvoiceDetailsCurrency, which is in a different
    ''' dataset from the header tables.
    ''' </summary>
    Public Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim mc As New MySqlCommand
        Try
            DsInvoiceDetail.dtInvoiceDetailsCurrency.Clear()
            If mycon.connect Then
                With mc
                    .Connection = mycon._cn
                    .CommandText = "estimatedetailCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = mc
                MySqlDataAdapter1.Fill(DsInvoiceDetail.dtInvoiceDetailsCurrency)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mc.Parameters.Clear()
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the whole companydetails table with a plain text query and no parameters.
    ''' </summary>
    Private Sub companydetails()
        Dim mc As New MySqlCommand
        Try

            If mycon.connect Then
                With mc
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mc
                ' Unlike the other loaders, this clears the table only after a connection is made.
                DsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Filters client credits by both client id and house id through named parameters, so the two
    ''' values never become part of the SQL text.
    ''' </summary>
    Private Sub loadclientcredits()
        Dim mc As New MySqlCommand
        Try
            If mycon.connect Then
                With mc
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _HseID)
                End With
                MySqlDataAdapter1.SelectCommand = mc
                MySqlDataAdapter1.Fill(DsInvoice.dtcredits)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            mc.Dispose()
        End Try
    End Sub

    Private Sub loadInvoiceCurrency()
        ' Only the estimate id is meaningful here; the other constructor arguments are
        ' placeholders, and the object is used only to read its currency information.
        Dim myinvoice As New clientinvoice(_invoiceid, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, False, Nothing)

        Dim curInfo As ArrayList = myinvoice.ClientinvoiceCurrency
        ' A list with items takes its third element as the rate, so a list whose third item is
        ' 1.35 gives curRate 1.35. An empty list falls back to a rate of 1, so amounts are left
        ' unchanged.
        If curInfo.Count > 0 Then
            curRate = CDec(curInfo(2))
        ElseIf curInfo.Count = 0 Then
            curRate = 1
        End If

        Dim column2 As DataColumn = DsInvoiceDetail.Tables("dtCurRate").Columns(0)
        Dim rownew1 As DataRow = DsInvoiceDetail.Tables("dtCurRate").NewRow
        ' Clearing before the add keeps dtCurRate to a single rate row.
        Me.DsInvoiceDetail.dtCurRate.Clear()
        rownew1("curRate") = curRate
        Me.DsInvoiceDetail.dtCurRate.Rows.Add(rownew1)
    End Sub


    Sub Dates()
        Try

        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Loads the container rows for the estimate into dtContainers; like fillDT, its parameter
    ''' hides the field of the same name.
    ''' </summary>
    Public Sub fillContainersDT(ByVal _invoiceid As Integer)
        Dim mc As New MySqlCommand
        Try
            DsReports.dtContainers.Clear()
            If mycon.connect Then
                With mc
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersestimate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = mc
                MySqlDataAdapter1.Fill(DsReports.dtContainers)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
    End Sub

    Private Sub UIInvoiceCurrency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        showreport()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Loads the estimate's currency rows into dtCurrency; showreport runs it after the detail and
    ''' container loaders.
    ''' </summary>
    Public Sub currency()
        Dim mc As New MySqlCommand
        Try
            DsFreight.dtCurrency.Clear()
            If mycon.connect Then
                With mc
                    .Connection = mycon._cn
                    .CommandText = "SelectEstimateCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = mc
                MySqlDataAdapter1.Fill(DsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
    End Sub
End Class
