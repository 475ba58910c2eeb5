' Loads the data behind a receipt report into typed dataset tables, then has ReportViewer1 render
' it. The constructors only store the payment id, invoice id and transaction number that later
' become stored-procedure parameters. On load, the form runs the fill methods in turn. Each one
' builds its own command, assigns it to the shared MySqlDataAdapter1, fills one table and closes
' the connection in Finally, so the fills must run one after another rather than overlap.
Imports LansaVex
Public Class UIReceipt
    Dim mycon As New conn
    ''' <summary>
    ''' With the parameterless constructor all three stay 0. With the one-argument constructor only
    ''' paymentid is set, so invid and transNo remain 0 when passed to the queries.
    ''' </summary>
    Dim invid, paymentid, transNo As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


    End Sub

    Public Sub New(ByVal ppaymentid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        paymentid = ppaymentid

    End Sub
    ''' <summary>
    ''' trnsNo defaults to 0, so without it filltransactionInvoices sends 0 as pTransNo.
    ''' </summary>
    Public Sub New(ByVal ppaymentid As Integer, ByVal invoiceid As Integer, Optional trnsNo As Integer = 0)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        paymentid = ppaymentid
        invid = invoiceid
        transNo = trnsNo

    End Sub

    Private Sub UIReceipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        companydetails()
        fillReceiptdetails()
        fillInvoiceDiscounts(invid)
        currency()
        filltransactionInvoices()

        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Each fill points the shared adapter at its own command. Any error is caught, so
    ''' that table stays cleared and the report shows no rows for it.
    ''' </summary>
    Sub fillInvoiceDiscounts(ByVal _invoiceid As Integer)
        Dim invoicedetailscmd As New MySql.Data.MySqlClient.MySqlCommand
        ' The clear happens before the Try, so rows from an earlier load are removed even if
        ' connecting or filling fails.
        DAccounting.dtDiscount.Clear()
        Try
            If mycon.connect Then

                With invoicedetailscmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                ' This replaces whatever command the previous fill left on the shared adapter.
                MySqlDataAdapter1.SelectCommand = invoicedetailscmd

                MySqlDataAdapter1.Fill(DAccounting.dtDiscount)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is assigned only inside the If, so when mycon.connect returns False it is
            ' still Nothing and the close is skipped.
            If invoicedetailscmd.Connection IsNot Nothing Then invoicedetailscmd.Connection.Close()
            invoicedetailscmd.Dispose()
        End Try
    End Sub
    Sub filltransactionInvoices()
        Dim invoicedetailscmd As New MySql.Data.MySqlClient.MySqlCommand
        DsInvoice.dtTransactionInvoices.Clear()
        Try
            If mycon.connect Then

                With invoicedetailscmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectTransactionInvoices"
                    ' transNo comes from the third constructor argument, or is 0 otherwise.
                    .Parameters.AddWithValue("pTransNo", transNo)
                End With
                MySqlDataAdapter1.SelectCommand = invoicedetailscmd

                MySqlDataAdapter1.Fill(DsInvoice.dtTransactionInvoices)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If invoicedetailscmd.Connection IsNot Nothing Then invoicedetailscmd.Connection.Close()
            invoicedetailscmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Nothing here clears dtCurrency before filling it, so the rows Fill adds join whatever the
    ''' table already holds.
    ''' </summary>
    Sub currency()
        Dim invoicedetailscmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then

                With invoicedetailscmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = invoicedetailscmd

                MySqlDataAdapter1.Fill(DsFreight.dtCurrency)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If invoicedetailscmd.Connection IsNot Nothing Then invoicedetailscmd.Connection.Close()
            invoicedetailscmd.Dispose()
        End Try
    End Sub
    Sub fillReceiptdetails()
        Dim invoicedetailscmd As New MySql.Data.MySqlClient.MySqlCommand
        DsFreight.dtReceipt.Clear()
        Try
            If mycon.connect Then

                With invoicedetailscmd
                    .Connection = mycon._cn
                    .CommandText = "clientreceiptdetails"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter name must match the one declared by the clientreceiptdetails
                    ' procedure, because AddWithValue binds by name.
                    .Parameters.AddWithValue("ppaymentid", paymentid)
                End With
                MySqlDataAdapter1.SelectCommand = invoicedetailscmd

                MySqlDataAdapter1.Fill(DsFreight.dtReceipt)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If invoicedetailscmd.Connection IsNot Nothing Then invoicedetailscmd.Connection.Close()
            invoicedetailscmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fill sits outside the If, so when connect fails the adapter runs whatever SelectCommand it
    ''' still holds. Any exception is caught without a message, leaving dtOpenInvoices cleared.
    ''' </summary>
    Sub fillReceiptInvoices()
        Dim invoicedetailscmd As New MySql.Data.MySqlClient.MySqlCommand

        DsInvoice.dtOpenInvoices.Clear()
        Try
            If mycon.connect Then

                With invoicedetailscmd
                    .Connection = mycon._cn
                    .CommandText = "ReceiptInvoices"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pPaymentId", paymentid)
                End With
                MySqlDataAdapter1.SelectCommand = invoicedetailscmd
            End If

            MySqlDataAdapter1.Fill(DsInvoice.dtOpenInvoices)

        Catch ex As Exception
        Finally
            If invoicedetailscmd.Connection IsNot Nothing Then invoicedetailscmd.Connection.Close()
            invoicedetailscmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs first on load and copies every column of companydetails into dtCompanyDetails for the
    ''' report header. The table is not cleared beforehand.
    ''' </summary>
    Private Sub companydetails()
        Dim invoicedetailscmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then

                With invoicedetailscmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = invoicedetailscmd
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If invoicedetailscmd.Connection IsNot Nothing Then invoicedetailscmd.Connection.Close()
            invoicedetailscmd.Dispose()
        End Try
    End Sub
End Class
