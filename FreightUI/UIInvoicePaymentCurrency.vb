' Loads the data sets behind an invoice payment report viewer and then redraws it. On form load,
' and again whenever the viewer raises its refresh event, report runs five loaders in a fixed
' order: package items, company details, payments for the invoice, currency names and client
' credits. Each loader checks the shared connection, points the one shared data adapter at a new
' command, fills one table, then closes the connection and disposes the command. The invoice,
' client and house ids come from the constructors.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIInvoicePaymentCurrency
    ''' <summary>
    ''' Shared connection helper; each loader calls connect and only queries when it returns True,
    ''' then uses its _cn connection.
    ''' </summary>
    Dim mycon As New conn
    Dim vinvoiceid As Integer
    Dim _clid As Integer
    ''' <summary>
    ''' Stays 0 unless the three-argument constructor is used; the parameterless constructor also
    ''' leaves vinvoiceid and _clid at 0.
    ''' </summary>
    Dim _hse As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' _hse stays 0 with this constructor, so PackageItems passes 0 as pnorrarixid.
    ''' </summary>
    Public Sub New(ByVal pinvoiceid As Integer, pclientid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        vinvoiceid = pinvoiceid
        _clid = pclientid
    End Sub
    ''' <summary>
    ''' Use this overload when package items for a specific house id must appear in the report.
    ''' </summary>
    Public Sub New(ByVal pinvoiceid As Integer, pclientid As Integer, phseid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        vinvoiceid = pinvoiceid
        _clid = pclientid
        _hse = phseid
    End Sub

    Private Sub UIInvoicePayment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        report()
    End Sub
    ''' <summary>
    ''' Each loader catches its own errors and shows a message box, so a failing query does not stop
    ''' the later loaders or the final refresh.
    ''' </summary>
    Private Sub report()
        PackageItems()
        companydetails()
        fillReceiptdetails()
        currency()
        loadcredits()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Sub currency()
        Dim sqlcmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                ' The adapter is shared by all loaders, so its SelectCommand is replaced before
                ' every Fill.
                MySqlDataAdapter1.SelectCommand = sqlcmd

                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' If connect returned False, Connection was never set and is Nothing, so the close is
            ' skipped.
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub
    Sub fillReceiptdetails()
        Dim sqlcmd As New MySqlCommand

        ' Cleared first so a rerun of report replaces the previous invoice's rows instead of
        ' adding to them.
        Me.dsInvoice.dtClientPayment.Clear()
        Try
            If mycon.connect = True Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "clientinvoicepaymentsCurrency"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter name has to match the stored procedure's parameter name.
                    .Parameters.AddWithValue("pinvoiceid", vinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtClientPayment)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim sqlcmd As New MySqlCommand
        Try
            Me.dsFreight.dtCompanyDetails.Clear()
            If mycon.connect = True Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd

                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub
    Sub loadcredits()
        Dim sqlcmd As New MySqlCommand
        Me.dsInvoice.dtcredits.Clear()

        Try
            If mycon.connect = True Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select credit from clientcredits where clientid = @pclientid"
                    .CommandType = CommandType.Text
                    ' With the parameterless constructor _clid is 0, so the query asks for client
                    ' 0.
                    .Parameters.AddWithValue("@pclientid", _clid)
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd

                MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub
    Sub PackageItems()
        Dim sqlcmd As New MySqlCommand
        Me.dsFreight.dtPackageItems.Clear()
        Try
            If mycon.connect = True Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "selectpackageitems"
                    .CommandType = CommandType.StoredProcedure
                    ' The house id is bound to the procedure's pnorrarixid parameter.
                    .Parameters.AddWithValue("pnorrarixid", _hse)
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
                MySqlDataAdapter1.Fill(Me.dsFreight.dtPackageItems)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads every table from the database before the viewer redraws, so a refresh from the
    ''' viewer shows current data.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub
End Class
