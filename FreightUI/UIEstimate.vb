' Loads the data for an estimate report and refreshes the report viewer once the data is in place.
' On load, several query methods each point the one shared MySqlDataAdapter1 at a new command and
' fill a table in dsInvoice, dsOtherExpenses or dsFreight. These tables include the estimate
' lines, taxes, levies, package descriptions, client credits, company details and local currency.
' The estimate, client and house ids given to the constructor are kept in fields and used as query
' parameters. Every query runs before rptEstimate.RefreshReport, so the report only reads tables
' that have already been filled.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Data

<Serializable()>
Public Class UIEstimate
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' With this constructor, the three id fields keep their Integer default of 0, so the load
    ''' queries run with zero ids.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


    End Sub
    ''' <summary>
    ''' Set only by the parameterised constructor and read by the load-time queries as the estimate
    ''' id and client id.
    ''' </summary>
    Dim _Estimateid As Integer = 0, _clientid As Integer
    ''' <summary>
    ''' Passed as pnorrarixid to selectpackagedescription and as houseid to the client credits
    ''' query.
    ''' </summary>
    Dim _hseID As Integer
    Public Sub New(ByVal estID As Integer, clid As Integer, ByVal myhsID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _Estimateid = estID
        _clientid = clid
        _hseID = myhsID

    End Sub
    ''' <summary>
    ''' Every table fill runs before RefreshReport, so the report renders with the data already
    ''' loaded.
    ''' </summary>
    Private Sub UIEstimate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        showreport()
        companydetails()
        currency()
        rptEstimate.RefreshReport()
    End Sub
    ''' <summary>
    ''' dtEstimate is also cleared inside fillDT, so that table starts empty whichever method is
    ''' called.
    ''' </summary>
    Sub showreport()
        Me.dsOtherExpenses.dtEstimate.Clear()
        loadpkgDescription()
        loadclientcredits()
        fillDT(_Estimateid)
        selectInvoiceLevies(_Estimateid)
        selectInvoiceTaxes(_Estimateid)
    End Sub
    ''' <summary>
    ''' Any exception is caught and ignored, so a failed query leaves dtTaxes1 empty and the report
    ''' still loads.
    ''' </summary>
    Sub selectInvoiceTaxes(ByVal pEstimateID As Integer)
        Dim scomm As New MySqlCommand
        Try
            Me.dsInvoice.dtTaxes1.Clear()

            If mycon.connect = True Then
                With scomm
                    .Connection = mycon._cn
                    .CommandText = "selectEstimateTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateID", pEstimateID)
                End With
                ' MySqlDataAdapter1 is shared by every query method, so each one assigns its own
                ' SelectCommand right before Fill.
                MySqlDataAdapter1.SelectCommand = scomm
            End If
            MySqlDataAdapter1.Fill(Me.dsInvoice.dtTaxes1)
        Catch ex As Exception

        Finally
            ' Parameters are removed and the connection is closed before the command is disposed,
            ' whether or not Fill succeeded.
            scomm.Parameters.Clear()
            If scomm.Connection IsNot Nothing Then scomm.Connection.Close()
            scomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Works the same way as selectInvoiceTaxes, but calls selectEstimateLevies and fills dtLevies,
    ''' and it also swallows errors.
    ''' </summary>
    Sub selectInvoiceLevies(ByVal pEstimateID As Integer)
        Dim scomm As New MySqlCommand
        Try
            Me.dsInvoice.dtLevies.Clear()

            If mycon.connect = True Then
                With scomm
                    .Connection = mycon._cn
                    .CommandText = "selectEstimateLevies"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateID", pEstimateID)
                End With
                MySqlDataAdapter1.SelectCommand = scomm
            End If
            MySqlDataAdapter1.Fill(Me.dsInvoice.dtLevies)
        Catch ex As Exception

        Finally
            scomm.Parameters.Clear()
            If scomm.Connection IsNot Nothing Then scomm.Connection.Close()
            scomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other fills, dtPackageDescription is not cleared first, and errors are ignored.
    ''' </summary>
    Private Sub loadpkgDescription()
        Dim cloadlocalvoucher As New MySqlCommand

        Try
            If mycon.connect = True Then
                With cloadlocalvoucher
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagedescription"
                    .Parameters.AddWithValue("pnorrarixid", _hseID)
                End With
                MySqlDataAdapter1.SelectCommand = cloadlocalvoucher
            End If
            MySqlDataAdapter1.Fill(Me.dsInvoice.dtPackageDescription)
        Catch ex As Exception

        Finally
            cloadlocalvoucher.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Calls the selectLocalCurrency procedure without parameters and fills dtCurrency after
    ''' clearing it.
    ''' </summary>
    Sub currency()
        Dim scomm As New MySqlCommand

        Try

            Me.dsFreight.dtCurrency.Clear()
            If mycon.connect = True Then
                With scomm
                    .Connection = mycon._cn
                    .CommandText = "selectLocalCurrency"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = scomm
            End If
            MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If scomm.Connection IsNot Nothing Then scomm.Connection.Close()
            scomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reads the whole taxes table as plain SQL into dsInvoice.Taxes, without clearing that table
    ''' first.
    ''' </summary>
    Sub taxes()
        Dim scomm As New MySqlCommand

        Try
            If mycon.connect = True Then
                With scomm
                    .Connection = mycon._cn
                    .CommandText = "select * from taxes"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = scomm
            End If
            MySqlDataAdapter1.Fill(Me.dsInvoice.Taxes)
        Catch ex As Exception

        Finally
            If scomm.Connection IsNot Nothing Then scomm.Connection.Close()
            scomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The parameter hides the field of the same name, so the id passed in is used rather than the
    ''' one stored by the constructor.
    ''' </summary>
    Sub fillDT(_Estimateid As Integer)
        Dim scomm As New MySqlCommand
        Me.dsOtherExpenses.dtEstimate.Clear()
        Try

            If mycon.connect = True Then
                With scomm
                    .Connection = mycon._cn
                    .CommandText = "selectestimatePrint"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid", _Estimateid)
                End With
                MySqlDataAdapter1.SelectCommand = scomm
                ' Fill runs only when the connection succeeds, and a query error is shown in a
                ' message box instead of being ignored.
                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtEstimate)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If scomm.Connection IsNot Nothing Then scomm.Connection.Close()
            scomm.Dispose()
        End Try

    End Sub

    Private Sub loadclientcredits()
        Dim cmdcredits As New MySqlCommand

        Try

            If mycon.connect = True Then
                With cmdcredits
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from clientcredits where clientid = @clientid and houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _hseID)
                End With
                MySqlDataAdapter1.SelectCommand = cmdcredits
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            cmdcredits.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Dim cmdcompany As New MySqlCommand

        Try

            If mycon.connect = True Then
                With cmdcompany
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmdcompany
                ' dtCompanyDetails is cleared only after a connection is made, so a failed connect
                ' leaves the earlier rows in place.
                Me.dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmdcompany.Connection IsNot Nothing Then cmdcompany.Connection.Close()
            cmdcompany.Dispose()
        End Try
    End Sub
End Class
