' Builds a shipper invoice report when the form opens. It fills company details, the shipping
' agent's credits, the invoice header and its detail lines into dataset tables, then the report
' viewer renders them. The three IDs come from the parameterized constructor and are kept in
' fields that the loaders read. Every loader reuses one data adapter by swapping its
' SelectCommand, so the loads run one after another, and all of them finish before RefreshReport
' is called. Errors are shown in a message box instead of being raised, so the report still
' renders without the rows that failed to load.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIShipperInvoice
    Dim mycon As New conn
    Private _shippingagentid As Integer
    ''' <summary>
    ''' Stays 0 when the parameterless constructor is used, so both invoice procedures are then
    ''' called with invoice id 0.
    ''' </summary>
    Private _invoiceid As Integer = 0
    Private _MasterID As Integer

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' invID selects the invoice, clID is matched against shippingagentid and msID against Masterid
    ''' when the credits are loaded.
    ''' </summary>
    Public Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal msID As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me._invoiceid = invID
        Me._shippingagentid = clID
        Me._MasterID = msID
    End Sub

    ''' <summary>
    ''' Company details and credits load before the invoice header and details, and each loader
    ''' opens and closes its own connection.
    ''' </summary>
    Sub showreport()
        dsInvoice.dtInvoice.Clear()
        Call companydetails()
        Call loadshippingagentcredits()
        Call fillDT(_invoiceid)
        Call fillDTInvoicedetails(_invoiceid)
    End Sub

    ''' <summary>
    ''' The parameter shadows the field of the same name, so the query uses the value passed in.
    ''' </summary>
    Sub fillDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            Me.dsInvoice.dtShipperInvoice.Clear()
            ' When connect returns False nothing is queried and no message appears, so the table
            ' stays empty after the Clear above.
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicebyshippingagentCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                End With
                ' The shared adapter is repointed at this command, so the next loader can only set
                ' its own command after this Fill returns.
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtShipperInvoice)
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is assigned only after connect succeeds, so this check skips the close
            ' when no query was set up.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            Me.dsInvoiceDetail.dtShipperInvoiceDetails.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "shipperInvoicedetailCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsInvoiceDetail.dtShipperInvoiceDetails)
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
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
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.dsFreight.dtCompanyDetails.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub loadshippingagentcredits()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    ' A credit row appears only when both its shipping agent and its Masterid
                    ' match the values given to the constructor.
                    .CommandText = "select * from shippercredits where shippingagentid = @shippingagentid and  Masterid = @Masterid"
                    .Parameters.AddWithValue("@shippingagentid", _shippingagentid)
                    .Parameters.AddWithValue("@Masterid", _MasterID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        Finally
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' showreport fills every table first, so the viewer refresh binds to loaded data.
    ''' </summary>
    Private Sub UIInvoiceCurrency_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Call showreport()
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
