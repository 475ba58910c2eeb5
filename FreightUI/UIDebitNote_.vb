' Loads the data behind a debit-note report into several typed datasets and then refreshes
' ReportViewer1. The invoice, client and house ids given to the constructor drive the queries:
' showreport resets the user row and fills the invoice, credit, detail, tax, package-description
' and discount tables, and the load and refresh handlers then fill company details, currency names
' and the tax list. Each loader builds its own MySqlCommand on the connection held by mycon, hands
' it to one of two shared data adapters and fills one table. Every loader swallows its exceptions,
' so a failed query leaves its table short of rows instead of stopping the report.
Imports MySql.Data.MySqlClient

Public Class UIDebitNote_
    ''' <summary>
    ''' Shared by every loader: each checks connect before using _cn as its command's connection.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Stays 0 when the parameterless constructor is used, so the invoice queries then run with id
    ''' 0; _clientid and _houseid likewise default to 0.
    ''' </summary>
    Dim _invoiceid As Integer = 0
    Dim _clientid As Integer
    Dim _houseid As Integer

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Stores the ids the queries filter by; they must be set before Load fires, because Load runs
    ''' every query with them. hseID feeds both the credits filter and the package-description
    ''' procedure.
    ''' </summary>
    Public Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal hseID As Integer)
        InitializeComponent()
        _invoiceid = invID
        _clientid = clID
        _houseid = hseID
    End Sub
    ''' <summary>
    ''' RefreshReport comes last so the viewer renders only after every table below has been filled.
    ''' </summary>
    Private Sub UIInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        showreport()
        companydetails()
        currency()
        taxes()
        ReportViewer1.RefreshReport()
    End Sub
    Public Sub showreport()
        sysUser()
        ' fillDT does not clear dtInvoice itself, so it is cleared here; without this, a refresh
        ' could add the invoice rows a second time.
        dsFreight.dtInvoice.Clear()
        loadclientcredits()
        fillDT(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        fillDTInvoiceTaxes(_invoiceid)
        loadpkgDescription()
        fillInvoiceDiscounts(_invoiceid)
    End Sub

    ''' <summary>
    ''' The parameter shadows the field of the same name; showreport passes the field, so both hold
    ''' the same id.
    ''' </summary>
    Public Sub fillInvoiceDiscounts(ByVal _invoiceid As Integer)
        Dim mycom As New MySqlCommand

        Try
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    ' Stored procedure parameters are matched by name, so "pinvoiceid" has to
                    ' match the parameter the procedure declares.
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With

                MySqlDataAdapter1.SelectCommand = mycom

            End If
            ' Any exception here is caught and dropped, so a failed query leaves dtDiscount empty
            ' or incomplete and the report still renders.
            DAccounting.dtDiscount.Clear()
            MySqlDataAdapter1.Fill(DAccounting.dtDiscount)
        Catch ex As Exception

        Finally
            ' Closes the connection shared through mycon once this query is done.
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Puts a single row holding myUserFullName into dtUser, giving the report the current user's
    ''' name; clearing first keeps it to one row across refreshes.
    ''' </summary>
    Private Sub sysUser()
        Dim mycom As New MySqlCommand
        Dim myrow As DataRow

        dsPettyCash.dtUser.Clear()
        Try

            Dim col As DataColumn = dsPettyCash.Tables("dtUser").Columns(0)
            myrow = dsPettyCash.Tables("dtUser").NewRow

            myrow("user") = myUserFullName
            dsPettyCash.dtUser.Rows.Add(myrow)
        Catch ex As Exception

        Finally
        End Try
    End Sub
    Private Sub loadclientcredits()
        Dim mycom As New MySqlCommand
        Try

            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    ' The ids go in as parameters instead of being pasted into the SQL text, and
                    ' only credits matching both the client and the house are loaded.
                    .CommandText = "select * from clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _houseid)
                End With

                MySqlDataAdapter1.SelectCommand = mycom

            End If
            dsInvoice.dtcredits.Clear()
            MySqlDataAdapter1.Fill(dsInvoice.dtcredits)
        Catch ex As Exception

        Finally
            mycom.Dispose()
        End Try

    End Sub
    Private Sub loadpkgDescription()
        Dim mycom As New MySqlCommand
        Try

            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagedescription"
                    ' The house id is passed under the procedure's parameter name pnorrarixid.
                    .Parameters.AddWithValue("pnorrarixid", _houseid)
                End With

                MySqlDataAdapter1.SelectCommand = mycom

            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtPackageDescription)

        Catch ex As Exception

        Finally
            mycom.Dispose()
        End Try

    End Sub
    Sub currency()
        Dim mycom As New MySqlCommand
        Try

            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    ' Fetches only the currencyname column of every currency row.
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = mycom

            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try

    End Sub
    Sub taxes()
        Dim mycom As New MySqlCommand
        Try

            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select * from taxes"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = mycom

            End If
            MySqlDataAdapter1.Fill(dsInvoice.Taxes)
        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try

    End Sub
    Sub fillDT(ByVal _invoiceid As Integer)
        Dim mycom As New MySqlCommand

        Try
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclient"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter name here is pinvoiceid1, unlike the pinvoiceid used by the
                    ' other invoice procedures; it has to match what invoicebyclient declares.
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                End With

                MySqlDataAdapter1.SelectCommand = mycom

            End If
            MySqlDataAdapter1.Fill(dsFreight.dtInvoice)
        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Works through MySqlDataAdapter2, as does fillDTInvoiceTaxes, while every other loader uses
    ''' MySqlDataAdapter1; each assignment replaces that adapter's previous SelectCommand.
    ''' </summary>
    Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim mycom As New MySqlCommand

        Try
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "invoicedetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With

                MySqlDataAdapter2.SelectCommand = mycom

            End If
            dsFreight.dtInvoiceDetails.Clear()
            MySqlDataAdapter2.Fill(dsFreight.dtInvoiceDetails)
        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    Sub fillDTInvoiceTaxes(ByVal pinvoiceid As Integer)
        Dim mycom As New MySqlCommand

        Try
            ' The table is cleared before the connection check, so it is emptied even when no
            ' connection is made.
            dsOtherExpenses.dtTaxes.Clear()
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "InvoicetaxCalculations"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With

                MySqlDataAdapter2.SelectCommand = mycom

            End If
            MySqlDataAdapter2.Fill(dsOtherExpenses.dtTaxes)
        Catch ex As Exception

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

            End If
            ' Clearing before Fill keeps a single copy of the company rows when the report is
            ' refreshed.
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)

        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Reloads everything in the same order as Load, so a refresh from the viewer reflects the
    ''' current database rows.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        showreport()
        companydetails()
        currency()
        taxes()
        ReportViewer1.RefreshReport()
    End Sub

End Class
