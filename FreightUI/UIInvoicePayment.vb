' Builds an invoice payment report by filling five data tables from MySQL and then refreshing the
' ReportViewer, both on form load and whenever the viewer raises ReportRefresh. Each loader
' follows the same pattern: it clears its table, calls mycon.connect, points the shared
' MySqlDataAdapter1 at a new command on mycon._cn, fills the table, then closes the connection and
' disposes the command. The ids stored by the constructors feed the query and procedure
' parameters. Each loader catches its own errors and shows them in a message box, so a failure in
' one does not stop the others.
Imports LansaVex
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel

Public Class UIInvoicePayment
    Dim mycon As New conn
    Dim vinvoiceid As Integer
    Dim _clid, _hse As Integer

    ''' <summary>
    ''' With this constructor, vinvoiceid, _clid and _hse all stay 0, so every parameterised query
    ''' runs with 0.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' _hse is not set here and stays 0, so PackageItems passes 0 to its procedure.
    ''' </summary>
    Public Sub New(ByVal pinvoiceid As Integer, ByVal pclientid As Integer)
        InitializeComponent()
        vinvoiceid = pinvoiceid
        _clid = pclientid
    End Sub
    Public Sub New(ByVal pinvoiceid As Integer, ByVal pclientid As Integer, ByVal phseid As Integer)
        InitializeComponent()
        vinvoiceid = pinvoiceid
        _clid = pclientid
        _hse = phseid
    End Sub

    Private Sub UIInvoicePayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        report()
    End Sub
    ''' <summary>
    ''' Every table is filled before RefreshReport so the report is drawn from the newly loaded rows
    ''' rather than the previous ones.
    ''' </summary>
    Private Sub report()
        Me.PackageItems()
        Me.companydetails()
        Me.fillReceiptdetails()
        Me.currency()
        Me.loadcredits()

        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Loads every currency name with no filter.
    ''' </summary>
    Sub currency()
        Dim myCmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = myCmd
                ' Unlike the other loaders, the table is cleared only after connect succeeds, so
                ' old currency rows remain if it returns False.
                Me.dsFreight.dtCurrency.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' When connect returned False the command never got a connection, so this check skips
            ' Close and only disposes the command.
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()
            myCmd.Dispose()
        End Try
    End Sub


    Sub fillReceiptdetails()
        Dim myCmd As New MySqlCommand

        'first clear existing records
        Me.dsInvoice.dtClientPayment.Clear()

        Try
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "clientinvoicepayments"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter is named without @ and is matched by name against the stored
                    ' procedure's parameter.
                    .Parameters.AddWithValue("pinvoiceid", vinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = myCmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtClientPayment)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()
            myCmd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim myCmd As New MySqlCommand
        Try
            Me.dsFreight.dtCompanyDetails.Clear()
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = myCmd
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()
            myCmd.Dispose()
        End Try
    End Sub

    Sub loadcredits()
        Dim myCmd As New MySqlCommand

        'first clear existing records
        Me.dsInvoice.dtcredits.Clear()

        Try
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    ' Only the credit column is read, filtered to the client id given to the
                    ' constructor.
                    .CommandText = "select credit from clientcredits where clientid = @clid"
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("@clid", _clid)
                End With
                MySqlDataAdapter1.SelectCommand = myCmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()
            myCmd.Dispose()
        End Try
    End Sub
    Sub PackageItems()
        Dim myCmd As New MySqlCommand
        Me.dsFreight.dtPackageItems.Clear()
        Try
            If mycon.connect = True Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "selectpackageitems"
                    .CommandType = CommandType.StoredProcedure
                    ' The house id from the three-argument constructor is the only value passed to
                    ' this procedure.
                    .Parameters.AddWithValue("pnorrarixid", _hse)
                End With
                MySqlDataAdapter1.SelectCommand = myCmd
                MySqlDataAdapter1.Fill(Me.dsFreight.dtPackageItems)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()
            myCmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads all tables from the database whenever the viewer is refreshed, so a refresh picks up
    ''' data changed since the form opened.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub
End Class
