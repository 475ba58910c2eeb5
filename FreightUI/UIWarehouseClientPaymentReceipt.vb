' Shows a client payment receipt in a report viewer, filling typed dataset tables from MySQL
' before the report is rendered. A constructor records the payment id and, optionally, an invoice
' id. On load, Report runs the company, receipt and currency queries, and the invoice query only
' when an invoice id was given, then the viewer refreshes. Each fill method connects through
' mycon, points MySqlDataAdapter1 at its own command, fills one table and closes the connection in
' Finally, so the fills must run one at a time.
Imports LansaVex
Imports MySql.Data.MySqlClient.MySqlConnection
Imports MySql.Data.MySqlClient
Public Class UIWarehouseClientPaymentReceipt
    ''' <summary>
    ''' Leaves invid at 0, so Report skips the invoice query and fills only the company, receipt and
    ''' currency tables.
    ''' </summary>
    Public Sub New(ppaymentid As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        paymentid = ppaymentid
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ppaymentid As Integer, invoiceid As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        paymentid = ppaymentid
        invid = invoiceid
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub UIWarehouseClientPaymentReceipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The datasets are filled before RefreshReport so the viewer renders the new rows rather
        ' than empty tables.
        Report()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Fills company details, receipt, currency and, when an invoice id is given, invoice details in
    ''' turn. Each query assigns its own command to
    ''' the shared adapter, so they run one after another.
    ''' </summary>
    Private Sub Report()
        companydetails()
        fillReceiptdetails(paymentid)
        currency()
        If invid <> 0 Then fillInvoiceDetails(invid)
    End Sub
    Public Sub fillInvoiceDetails(inID As Integer)
        Dim cmd As New MySqlCommand
        ' Cleared first so a repeated call replaces rows instead of appending them; if connect
        ' returns False, the table stays empty and no message appears.
        dsInvoice.dtInvoiceCurrency.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "InvoicebyClient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid1", inID)
                    MySqlDataAdapter1.SelectCommand = cmd
                End With
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtInvoiceCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' cmd.Connection is the shared mycon._cn, so this closes it for the whole form; the
            ' next fill connects again through mycon.connect.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Public Sub currency()
        Dim cmd As New MySqlCommand
        dsFreight.dtCurrency.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                    MySqlDataAdapter1.SelectCommand = cmd
                End With
                ' An exception from this fill is caught without showing a message, which leaves
                ' dtCurrency cleared.
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Public Sub fillReceiptdetails(PID As Integer)
        Dim cmd As New MySqlCommand
        dsFreight.dtReceipt.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "clientreceiptdetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("ppaymentid", PID)
                    MySqlDataAdapter1.SelectCommand = cmd
                End With
                MySqlDataAdapter1.Fill(Me.dsFreight.dtReceipt)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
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
                    MySqlDataAdapter1.SelectCommand = cmd
                End With
                ' Unlike the other fills, this clear happens only after a successful connect, so a
                ' failed connect keeps any earlier company rows.
                Me.dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Zero means no invoice, so passing invoiceid 0 to the second constructor behaves like the
    ''' first constructor.
    ''' </summary>
    Dim invid As Integer
    Dim paymentid As Integer
End Class
