' Loads open invoices and company details from MySQL into typed datasets and shows them in a
' report viewer. Loading the form and every refresh of the viewer both run report, which clears
' the invoice and date tables, fills company details and then open invoices, and redraws the
' report. Each query method shares the one adapter and the mycon helper. Each sets the adapter's
' select command just before filling, and closes the connection afterwards.
Imports MySql.Data.MySqlClient
Public Class UIOpenInvoices
    Dim mycon As New LansaVex.conn
    Dim datefrom As Date
    Dim dateto As Date
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Keeps only the calendar date of each bound, so a value of 5:30 PM becomes midnight of the
    ''' same day.
    ''' </summary>
    Public Sub New(ByVal fromdate As Date, ByVal todate As Date)
        InitializeComponent()
        datefrom = fromdate.Date
        dateto = todate.Date
    End Sub
    Private Sub UIOpenInvoices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        report()
    End Sub
    Public Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            dsInvoice.dtOpenInvoices.Clear()

            ' When connect reports failure nothing is queried and the invoice table stays empty;
            ' the stored procedure takes no parameters.
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOpenInvoices"
                    .CommandType = CommandType.StoredProcedure

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtOpenInvoices)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is assigned only after a successful connect, so it is Nothing when no
            ' query was built; this close also runs when Fill throws.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Public Sub currency()
        Dim cmd As New MySqlCommand
        Try

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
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

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                ' Clearing first matters because report runs again on each viewer refresh, and
                ' Fill adds rows to what the table already holds.
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub report()
        Me.dsInvoice.dtOpenInvoices.Clear()
        Me.dsInvoice.dtDates.Clear()
        companydetails()
        fillDT()
        Me.ReportViewer1.RefreshReport()
    End Sub


    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

End Class
