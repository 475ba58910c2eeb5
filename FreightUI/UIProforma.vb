''' <summary>
''' Loads the data for one estimate's proforma report and refreshes the report viewer when the form
''' opens. The three-argument constructor stores the estimate, client and house IDs that the queries
''' filter on. The parameterless constructor leaves them at their defaults, so the estimate ID stays
''' 0. Every loader shares the connection wrapper mycon and the one adapter MySqlDataAdapter1,
''' swapping its SelectCommand before each Fill, so the loaders must run one after another. A failed
''' query shows its message in a box, and loading goes on with the next query.
''' </summary>
Public Class UIProforma
    Dim mycon As New LansaVex.conn
    Dim _clientid As Integer
    Dim _Estimateid As Integer = 0
    Dim _hseID As Integer
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal estID As Integer, ByVal clid As Integer, ByVal myhsID As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        _Estimateid = estID
        _clientid = clid
        _hseID = myhsID
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' The estimate data is filled first and RefreshReport runs last, so the viewer draws only
    ''' after every table it reads has been filled.
    ''' </summary>
    Private Sub UIEstimate_Load(sender As Object, e As EventArgs) Handles Me.Load
        showreport()
        companydetails()
        currency()
        taxes()
        rptEstimate.RefreshReport()
    End Sub
    Public Sub showreport()
        ' Only dtEstimate is cleared here, so a repeat call does not stack a second copy of the
        ' estimate rows. The package description and credit tables keep whatever rows they already
        ' hold.
        dsOtherExpenses.dtEstimate.Clear()
        loadpkgDescription()
        loadclientcredits()
        fillDT(_Estimateid)
    End Sub
    Private Sub loadpkgDescription()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' If connect returns False, the query is skipped without any message and the target
            ' table stays as it was.
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagedescription"
                    ' The name "pnorrarixid" must match the parameter name declared by
                    ' selectpackagedescription.
                    .Parameters.AddWithValue("pnorrarixid", _hseID)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtPackageDescription)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            ' Only the command is disposed here; the shared connection is not closed, unlike in
            ' currency, taxes, fillDT and companydetails.
            mycom.Dispose()
        End Try
    End Sub
    Public Sub currency()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            ' Closing mycon._cn affects every loader, so each later query depends on mycon.connect
            ' reopening it before use.
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    Public Sub taxes()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select * from taxes"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsInvoice.Taxes)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The parameter hides the field of the same name. showreport passes the stored estimate ID,
    ''' but a caller can ask for any other estimate.
    ''' </summary>
    Public Sub fillDT(ByVal _Estimateid As Integer)

        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "selectestimatePrint"
                    .CommandType = CommandType.StoredProcedure
                    ' As with the package procedure, the name "pestimateid" must match the
                    ' parameter declared by selectestimatePrint.
                    .Parameters.AddWithValue("pestimateid", _Estimateid)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                ' Rows go into dsOtherExpenses.dtEstimate, the table that showreport clears just
                ' before this call.
                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtEstimate)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()

        End Try
    End Sub
    Private Sub loadclientcredits()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    ' Rows must match both the client and the house passed to the constructor. The
                    ' values go in as parameters rather than being joined into the SQL text.
                    .CommandText = "select * from clientcredits where clientid = @clientid and houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _hseID)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            mycom.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                ' The report takes its company header fields from this table; every row of
                ' companydetails is loaded, with no filter.
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()

        End Try
    End Sub
End Class
