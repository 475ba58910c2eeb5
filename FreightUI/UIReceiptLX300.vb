' Loads the data for a printable payment receipt and shows it in ReportViewer1. On load, four fill
' methods run in turn: company details, the receipt for the payment id, the invoice discount
' total, and currency names. Each fill points the shared MySqlDataAdapter1 at a new command on
' mycon's connection and fills one typed table, so the adapter's SelectCommand changes with every
' call. The report is refreshed only after every fill has run.
Imports Microsoft.Reporting.WinForms

Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIReceiptLX300
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Stays 0 unless the two-argument constructor is used, so the discount procedure is then
    ''' called with invoice id 0.
    ''' </summary>
    Dim invid As Integer
    Dim paymentid As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Used when there is no invoice id; invid keeps its default of 0.
    ''' </summary>
    Public Sub New(ppaymentid As Integer)
        InitializeComponent()

        paymentid = ppaymentid
    End Sub
    Public Sub New(ppaymentid As Integer, invoiceid As Integer)
        InitializeComponent()

        paymentid = ppaymentid
        invid = invoiceid


    End Sub

    ''' <summary>
    ''' The fills run before RefreshReport so the report reads the tables already filled; a fill
    ''' that fails leaves its table as it was.
    ''' </summary>
    Private Sub UIReceipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        companydetails()
        fillReceiptdetails()

        fillInvoiceDiscounts(invid)

        currency()

        ReportViewer1.RefreshReport()
        ReportViewer1.RefreshReport()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Any exception is caught and shown, so dtDiscount keeps whatever rows it had and the report
    ''' still renders.
    ''' </summary>
    Sub fillInvoiceDiscounts(_invoiceid As Integer)
        Dim mycom As New MySqlCommand
        Try

            ' If mycon.connect is not True, nothing is queried and no message is shown.
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                ' The shared adapter is rebound here, so fills must not overlap.
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.DAccounting.dtDiscount)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' This closes mycon._cn, the connection every method shares, so each later method goes
            ' through mycon.connect again.
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()

        End Try
    End Sub

    Sub currency()
        Dim mycom As New MySqlCommand
        Try

            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                ' Fill adds rows to dtCurrency rather than replacing them, so loading the form
                ' twice can duplicate currency rows.
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()

        End Try
    End Sub
    Sub fillReceiptdetails()
        Dim mycom As New MySqlCommand
        Try

            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "clientreceiptdetails"
                    .CommandType = CommandType.StoredProcedure
                    ' A payment id of 0 is passed unchanged when the parameterless constructor was
                    ' used.
                    .Parameters.AddWithValue("ppaymentid", paymentid)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsFreight.dtReceipt)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()

        End Try
    End Sub
    Private Sub companydetails()
        Dim mycom As New MySqlCommand
        Try

            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()

        End Try
    End Sub

End Class
