' Lets a user raise a monthly UK admin fee or freight commission invoice for a chosen client, and
' view a saved one in a report viewer. The month comes from dtpFrom and is turned into a
' first-to-last-day range in the date1 and date2 fields. Both the fee lookups and the invoice
' report query read that range. btnRefresh_Click gets the amount through ukAdminFee or
' CommissionFee, which leave it in the fee field, then saves the invoice and keeps its id in
' _invoiceid. Button1_Click looks up the invoice for that month and type, and showreport fills the
' dataset tables the report reads.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports LansaVex

Public Class UIFreightUKAdminInvoice
    ''' <summary>
    ''' One connection wrapper shared by every query method; each method opens it through connect()
    ''' and closes it in Finally, so the queries run one after another.
    ''' </summary>
    Dim mycon As New conn()
    Dim eRate As Decimal
    Dim day1, day2 As Integer
    Dim date1, date2 As Date
    Dim invType As String
    Dim origTot As Decimal = 0
    Dim destTot As Decimal = 0
    Dim fee As Decimal
    Dim ClientID As Integer
    ''' <summary>
    ''' Zero means no invoice is chosen. It is set by the id constructor, by saving a new invoice,
    ''' or by the lookup in Button1_Click, and it is read by showreport.
    ''' </summary>
    Dim _invoiceid As Integer = 0

    Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Only stores the id; nothing is loaded until showreport is called.
    ''' </summary>
    Public Sub New(ByVal invID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID

    End Sub

    Private Sub loadclients()
        Dim ldc As New loadsticombos
        ' Fills cboClients with items that cboClients_SelectedIndexChanged later casts to client
        ' to read clientid.
        ldc.loadclients(cboClients)

    End Sub

    Private Sub UIInvoice_Load(sender As Object, e As EventArgs) Handles Me.Load

        loadclients()
    End Sub
    ''' <summary>
    ''' fillDT reads _invoiceid and the date1 field, so date1 must already hold the month start.
    ''' RefreshReport runs last so the report sees all four tables filled.
    ''' </summary>
    Public Sub showreport()
        fillDT(_invoiceid)
        defaultFreightCurrency()
        companydetails()
        currency()
        rptvInvoice.RefreshReport()
    End Sub

    Public Sub currency()
        Dim cmd As New MySqlClient.MySqlCommand()
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                ' Clearing before Fill keeps repeated calls from appending duplicate rows. Here
                ' the clear only runs after a successful connect, so a failed connect keeps the
                ' old rows.
                Me.dsFreight.dtCurrency.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency) 'fill dataset
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' cmd.Connection is mycon._cn, so this closes the shared connection, and the next
            ' query reopens it through connect().
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Public Sub defaultFreightCurrency()
        Dim cmd As New MySqlClient.MySqlCommand()
        Try
            ' Cleared before connecting, so a failed connect leaves the table empty rather than
            ' stale.
            Me.dsFreight.dtFreightCurrencyRate.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SELECT * FROM freightsetup fs INNER JOIN freightcurrencies fc ON (fs.CurrencyID = fc.freightcurrencyid) WHERE DefaultCurrency = 1"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsFreight.dtFreightCurrencyRate) 'fill dataset
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The parameter hides the _invoiceid field. pDate comes from the date1 field, which holds the
    ''' last computed month start, or the Date default if no month has been computed yet.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySqlClient.MySqlCommand()
        Me.dsFreight.dtFreightInvoice.Clear()
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "FreightUKAdminFeeInvoice"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                    .Parameters.AddWithValue("pDate", date1)
                End With
                ' MySqlDataAdapter1 is reused by every loader; each one swaps in its own
                ' SelectCommand before filling.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsFreight.dtFreightInvoice) 'fill dataset
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Dim cmd As New MySqlClient.MySqlCommand
        Try
            Me.dsFreight.dtCompanyDetails.Clear()
            If mycon.connect() Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails) 'fill dataset
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Puts the admin fee for the dtpFrom month into the fee field. The Decimal return value is
    ''' never assigned, so callers read fee instead. Any exception is swallowed and leaves fee as it
    ''' was.
    ''' </summary>
    Private Function ukAdminFee() As Decimal
        Try

            day1 = 1
            ' Example: for a February in a leap year DaysInMonth gives 29, so date1 is the 1st and
            ' date2 the 29th of that month.
            day2 = System.DateTime.DaysInMonth(dtpFrom.Value.Year, dtpFrom.Value.Month)
            date1 = New Date(dtpFrom.Value.Year, dtpFrom.Value.Month, 1)
            date2 = New Date(dtpFrom.Value.Year, dtpFrom.Value.Month, day2)

            ' The payment object is built with empty values only so the lookup can be called.
            Dim fpayment As New freightadminpayment(0, 0D, 0D, 0D, Date.MinValue, Nothing, "", Nothing, Nothing, Date.MinValue, "") 'instantiate payments object
            fee = fpayment.selectFreightOriginAdminFee(date1, date2)

        Catch ex As Exception

        End Try

    End Function


    ''' <summary>
    ''' Same month range and the same use of the fee field as ukAdminFee, but the amount comes from
    ''' the commission lookup.
    ''' </summary>
    Private Function CommissionFee() As Decimal
        Try

            day1 = 1
            day2 = System.DateTime.DaysInMonth(dtpFrom.Value.Year, dtpFrom.Value.Month)
            date1 = New Date(dtpFrom.Value.Year, dtpFrom.Value.Month, 1)
            date2 = New Date(dtpFrom.Value.Year, dtpFrom.Value.Month, day2)

            Dim fpayment As New freightadminpayment(0, 0D, 0D, 0D, Date.MinValue, Nothing, "", Nothing, Nothing, Date.MinValue, "") 'instantiate payments object
            fee = fpayment.selectFreightInvoiceCommission(date1, date2)

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Creates and saves one invoice for the chosen client, month and fee type. It stops early on
    ''' blank combo text, a zero ClientID or a zero fee.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click

        'check if client is selected
        If cboClients.Text = "" Then
            MsgBox("Please select client")
            Exit Sub
        End If

        ' VB names ignore case, so this local hides the invType field; it only feeds the
        ' confirmation text.
        Dim invtype As String = ""

        day1 = 1
        day2 = System.DateTime.DaysInMonth(dtpFrom.Value.Year, dtpFrom.Value.Month)
        date1 = New Date(dtpFrom.Value.Year, dtpFrom.Value.Month, 1)
        date2 = New Date(dtpFrom.Value.Year, dtpFrom.Value.Month, day2)

        Dim fInvoice As New freightinvoice(0, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, Nothing, 0D, 0D)

        Try
            If rbAdminFeeInvoice.Checked Then
                invtype = "Admin Fee"
                ukAdminFee()
            ElseIf rbFreightCommission.Checked Then
                invtype = "Commission Fee"
                CommissionFee()
            End If

        Catch ex As Exception

        End Try


        ' fee holds whatever the lookup above left there. A zero amount or a missing client id
        ' stops before anything is saved.
        If ClientID = 0 Or fee = 0 Then
            MsgBox("Please select client or Invoice Type")
            Exit Sub
        End If
        ' Only OK goes on to save; Cancel leaves every field unchanged.
        If MsgBox("This will create " & invtype & " invoice. Please make sure the right month is selected.", MsgBoxStyle.OkCancel, "Create Admin Invoice") = MsgBoxResult.Ok Then
            Try

                fInvoice.Amount = fee 'set invoice amount
                ' The client and user objects carry the chosen ClientID and myuserid; their other
                ' arguments are empty or default values.
                fInvoice.client = New client(ClientID, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D) 'instantiate new client object
                fInvoice.user = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False) 'instantiate new user
                fInvoice.invoicedate = dtpInvoiceDate.Value.Date 'set invoicedate 
                If (rbAdminFeeInvoice.Checked) Then
                    fInvoice.invoicetype = "Admin Fee"
                    fInvoice.notes = "Admin Fee Invoice"
                ElseIf (rbFreightCommission.Checked) Then
                    fInvoice.invoicetype = "Commission Fee"
                    fInvoice.notes = "Commission Fee Invoice"
                End If

                Try

                    ' The returned invoice's freightinvoiceid is kept so showreport can display
                    ' it. Errors here are swallowed, so no success message appears.
                    fInvoice = fInvoice.addAdminfreightinvoice(date1)
                    _invoiceid = fInvoice.freightinvoiceid
                    'show message indicating success                    
                    MsgBox("Invoice created.")


                Catch ex As Exception

                End Try

            Catch ex As Exception

            End Try


        End If
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp


    End Sub

    Private Sub cboClients_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClients.SelectedIndexChanged
        Try
            ' If the selected item is not a client, the cast throws and ClientID keeps its
            ' previous value.
            ClientID = CType(cboClients.SelectedItem, client).clientid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the invoice list modally through the form's default instance.
        UIInvoiceUKAdminFeeList.ShowDialog()
    End Sub

    Private Sub rbAdminFeeInvoice_CheckedChanged(sender As Object, e As EventArgs) Handles rbAdminFeeInvoice.CheckedChanged
        If rbAdminFeeInvoice.Checked Then
            invType = "Admin Fee"
        Else
            invType = "Freight Commission Invoice"
        End If
    End Sub

    ''' <summary>
    ''' Finds the saved invoice for the dtpFrom month and the chosen fee type, then shows it. date1
    ''' is recomputed first because fillDT passes it as pDate.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim fInvoice As New freightinvoice(0, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, Nothing, 0D, 0D)

        Try
            day1 = 1
            day2 = DateTime.DaysInMonth(dtpFrom.Value.Year, dtpFrom.Value.Month)
            date1 = New Date(dtpFrom.Value.Year, dtpFrom.Value.Month, 1)
            date2 = New Date(dtpFrom.Value.Year, dtpFrom.Value.Month, day2)

            If rbAdminFeeInvoice.Checked = False And rbFreightCommission.Checked = False Then
                MsgBox("Select Freight Fee to invoice")
                Exit Sub
            Else
                If rbAdminFeeInvoice.Checked Then
                    fInvoice.invoicetype = "Admin Fee"
                Else
                    fInvoice.invoicetype = "Commission fee"
                End If
                ' A returned freightinvoiceid of zero or less skips the report.
                fInvoice = fInvoice.checkAdminfreightinvoice(date1)
                _invoiceid = fInvoice.freightinvoiceid
                If _invoiceid > 0 Then
                    showreport()
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub
End Class
