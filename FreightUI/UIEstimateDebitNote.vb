' Fills the typed datasets behind an estimate debit note report, then refreshes the report viewer.
' On load, showreport clears the estimate table and loads package descriptions for the house,
' client credits for the client and house, and the estimate's print rows. Company details,
' currency names and taxes are loaded after that. Each loader calls mycon.connect, points the one
' shared MySqlDataAdapter1 at its own command and fills one table, so the loads run one after
' another. Only fillDT shows a failure to the user; the other loaders ignore exceptions.
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Public Class UIEstimateDebitNote
    Dim mycon As New LansaVex.conn
    Dim _clientid As Integer
    ''' <summary>
    ''' _Estimateid starts at 0, and _clientid and _hseID default to 0, when the parameterless
    ''' constructor is used.
    ''' </summary>
    Dim _Estimateid As Integer = 0
    Dim _hseID As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Stores the estimate, client and house ids that the load queries use as parameters. They must
    ''' be set before the form loads, because Load runs the queries.
    ''' </summary>
    Public Sub New(ByVal estID As Integer, ByVal clid As Integer, ByVal myhsID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _Estimateid = estID
        _clientid = clid
        _hseID = myhsID
    End Sub

    Private Sub UIEstimate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        showreport()
        companydetails()
        currency()
        taxes()

        ' Runs last so the report renders from tables that the four calls above have already
        ' filled.
        Me.rptEstimateDebitNote.RefreshReport()


    End Sub

    Public Sub showreport()

        ' Only dtEstimate is cleared first, so calling showreport again replaces the estimate rows
        ' rather than adding a second copy of them.
        Me.dsOtherExpenses.dtEstimate.Clear()
        loadpkgDescription()
        loadclientcredits()

        fillDT(_Estimateid)



    End Sub

    Private Sub loadpkgDescription()
        Using mycmd As New MySqlCommand
            Try
                If mycon.connect Then
                    With mycmd
                        .Connection = mycon._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "selectpackagedescription"
                        ' The procedure is keyed by the same _hseID that also filters the client
                        ' credits.
                        .Parameters.AddWithValue("pnorrarixid", _hseID)

                    End With
                    MySqlDataAdapter1.SelectCommand = mycmd
                End If
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtPackageDescription)
            Catch ex As Exception

            End Try
        End Using
    End Sub

    Public Sub currency()

        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            ' Closes the connection the command borrowed from mycon once this table is filled,
            ' then disposes the command.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    Public Sub taxes()

        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from taxes"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            MySqlDataAdapter1.Fill(Me.dsInvoice.Taxes)
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The parameter shadows the field of the same name, so the value passed in, not the field,
    ''' picks the estimate.
    ''' </summary>
    Sub fillDT(ByVal _Estimateid As Integer)
        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectestimatePrint"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid", _Estimateid)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtEstimate)
            End If
        Catch ex As Exception
            ' Unlike the other loaders, this one shows a failure to the user in a message box.
            MessageBox.Show(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub


    Private Sub loadclientcredits()
        Using mycmd As New MySqlCommand
            Try
                If mycon.connect Then
                    With mycmd
                        .Connection = mycon._cn
                        .CommandType = CommandType.Text
                        ' Rows must match both the client and the house ids given to the
                        ' constructor.
                        .CommandText = "select * from clientcredits where clientid = @clientid and houseid = @houseid"
                        .Parameters.AddWithValue("@clientid", _clientid)
                        .Parameters.AddWithValue("@houseid", _hseID)
                    End With
                    MySqlDataAdapter1.SelectCommand = mycmd
                    MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
                End If
            Catch ex As Exception

            End Try
        End Using
    End Sub

    Private Sub companydetails()
        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub


End Class
