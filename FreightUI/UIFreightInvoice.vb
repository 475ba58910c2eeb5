' Loads the data behind a freight invoice report and shows it in the form's report viewer. On load
' it fills four tables of the dsFreight dataset from MySQL: the invoice rows come from a stored
' procedure keyed by the invoice id given to the constructor, and the others come from the default
' freight currency, company details and currency queries. Each of the four fill methods builds its
' own command on the shared mycon connection and reuses the single MySqlDataAdapter1 by swapping
' its SelectCommand. Each one closes the connection in Finally and shows any error in a message
' box instead of rethrowing it.
Imports LansaVex

Public Class UIFreightInvoice
    Dim mycon As New conn
    Private eRate As Decimal
   
    ''' <summary>
    ''' Invoice id passed to the stored procedure; it stays 0 when the parameterless constructor is
    ''' used.
    ''' </summary>
    Private _invoiceid As Integer = 0
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal invID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID

    End Sub
    ''' <summary>
    ''' All four fills finish before RefreshReport, so the report renders from the loaded tables.
    ''' </summary>
    Private Sub UIInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        showreport()
        defaultFreightCurrency()
        companydetails()
        currency()
        rptvInvoice.RefreshReport()

    End Sub
    Public Sub showreport()

        ' fillDT's parameter shares the field's name, so the field's value is what gets passed
        ' here.
        Call Me.fillDT(_invoiceid)
    End Sub
    Public Sub currency()
        Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' When connect returns False, nothing is filled and no message is shown, but Finally
            ' still disposes the command.
            If mycon.connect Then
                With myCommand
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text

                End With
                ' The adapter is shared, so this fill uses whichever command was assigned last;
                ' the load calls run one after another.
                MySqlDataAdapter1.SelectCommand = myCommand
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If myCommand.Connection IsNot Nothing Then
                myCommand.Connection.Close()
            End If
            myCommand.Dispose()
        End Try

    End Sub
    Public Sub defaultFreightCurrency()
        Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' Only this table is cleared before filling; the other fill methods add to whatever
            ' their tables already hold.
            Me.dsFreight.dtFreightCurrencyRate.Clear()
            If mycon.connect Then
                With myCommand
                    .Connection = mycon._cn
                    .CommandText = "SELECT * FROM freightsetup fs INNER JOIN freightcurrencies fc ON (fs.CurrencyID = fc.freightcurrencyid) WHERE DefaultCurrency = 1"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = myCommand
                MySqlDataAdapter1.Fill(Me.dsFreight.dtFreightCurrencyRate)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If myCommand.Connection IsNot Nothing Then
                myCommand.Connection.Close()
            End If
            myCommand.Dispose()
        End Try

    End Sub

    Public Sub fillDT(_invoiceid As Integer)
        Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With myCommand
                    .Connection = mycon._cn
                    .CommandText = "Freightinvoicebyclient"
                    .CommandType = CommandType.StoredProcedure
                    ' The invoice id is bound to the procedure's pinvoiceid1 parameter.
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = myCommand

                MySqlDataAdapter1.Fill(Me.dsFreight.dtFreightInvoice)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If myCommand.Connection IsNot Nothing Then
                myCommand.Connection.Close()
            End If
            myCommand.Dispose()
        End Try


    End Sub

    Private Sub companydetails()
        Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With myCommand
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text


                End With
                MySqlDataAdapter1.SelectCommand = myCommand
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The connection is Nothing here when connect returned False, so there is nothing to
            ' close.
            If myCommand.Connection IsNot Nothing Then
                myCommand.Connection.Close()
            End If
            myCommand.Dispose()
        End Try

    End Sub
End Class
