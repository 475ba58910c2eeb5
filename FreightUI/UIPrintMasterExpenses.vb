' A form that loads master-expense data for one vendor type and container number into typed
' datasets, then refreshes a report viewer that shows them. On load, four fills run in order:
' currency names, company details, the clients for the container, then the expense rows. All four
' fills share one data adapter and swap in their own command. Each fill proceeds only when
' mycon.connect returns True. Errors go to a message box, and the later fills still run.
Imports MySql.Data.MySqlClient
Public Class UIPrintMasterExpenses
    Dim mycon As New LansaVex.conn
    Dim _vendortype As Char
    Dim _containerNumber As String

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Only this constructor sets the vendor type and container number that both stored procedures
    ''' need; the parameterless one leaves them unset.
    ''' </summary>
    Sub New(pvendor As Char, pcontainer As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _vendortype = pvendor
        _containerNumber = pcontainer
    End Sub

    Private Sub UIPrintMasterExpenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' All tables are filled before RefreshReport so the report renders with the loaded rows.
        currency()
        companydetails()
        fillExpensesClients()
        fillReceiptdetails()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub fillReceiptdetails()
        Dim cm As New MySqlCommand
        ' Clearing first makes a repeated call replace the rows instead of appending to them.
        Me.dsInvoice.dtMasterExpenses.Clear()
        Try
            If mycon.connect = True Then

                With cm
                    .Connection = mycon._cn
                    .CommandText = "printmasterexpenses"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter names must match those declared by the stored procedure,
                    ' because parameters are bound by name.
                    .Parameters.AddWithValue("pvendor", _vendortype)
                    .Parameters.AddWithValue("pcontainernumber", _containerNumber)
                End With
                ' The adapter is shared, so its SelectCommand is reassigned before each Fill, and
                ' the fills must run one after another.
                Me.MySqlDataAdapter1.SelectCommand = cm
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtMasterExpenses)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' When connect returned False, no connection was ever assigned, and this check skips
            ' the close. Otherwise the close runs even if Fill threw.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Sub
    Sub fillExpensesClients()
        Dim cm As New MySqlCommand
        Me.dsInvoice.dtMasterExpenseClients.Clear()
        Try
            If mycon.connect = True Then

                With cm
                    .Connection = mycon._cn
                    .CommandText = "selectmasterexpensesclients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", _containerNumber)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cm
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtMasterExpenseClients)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim cm As New MySqlCommand
        Try

            If mycon.connect = True Then
                With cm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cm
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Sub
    Sub currency()
        Dim cm As New MySqlCommand
        Try

            If mycon.connect = True Then
                With cm
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cm
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Sub
End Class
