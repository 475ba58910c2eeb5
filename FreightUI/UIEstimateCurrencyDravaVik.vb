' Loads one estimate's data, priced in a foreign currency, into several typed datasets and then
' refreshes two report viewers. The constructor that takes three ids stores the estimate, client
' and house ids, and the form's Load handler calls showreport, which runs a fixed sequence of
' loaders. Each loader builds its own command on the shared mycon connection, points the single
' MySqlDataAdapter1 at it, and fills one table after clearing it. Most loaders catch and ignore
' exceptions, so a failed query shows up only as an empty or unchanged table in the report.
Imports LansaVex

Public Class UIEstimateCurrencyDravaVik

    ''' <summary>
    ''' One connection wrapper serves every loader; each loader calls connect before running its
    ''' command, and most close the command's connection in Finally.
    ''' </summary>
    Dim mycon As New conn
    Dim _clientid As Integer
    ''' <summary>
    ''' This is the estimate id passed to every estimate stored procedure. It stays 0 when the
    ''' parameterless constructor is used.
    ''' </summary>
    Dim _invoiceid As Integer = 0
    Dim _HseID As Integer
    ''' <summary>
    ''' Set only by loadInvoiceCurrency, which uses 1 when no currency data comes back.
    ''' </summary>
    Dim curRate As Decimal
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' The ids must be supplied here, before the form loads, because showreport and its loaders
    ''' read these fields.
    ''' </summary>
    Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal hsID As Integer)
        InitializeComponent()
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
    End Sub
    ''' <summary>
    ''' Clears dtInvoice, then fills company details, client credits, the currency header, taxes,
    ''' levies, detail lines, containers, the estimate currency, the currency list and the user row.
    ''' Each loader is independent, so the order only matters in that all must finish before the
    ''' viewers refresh in the Load handler.
    ''' </summary>
    Public Sub showreport()
        Me.DsInvoice.dtInvoice.Clear()
        companydetails()
        loadclientcredits()
        fillDT(_invoiceid)
        selectInvoiceTaxes(_invoiceid)
        selectInvoiceLevies(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        fillContainersDT(_invoiceid)
        currency()
        LocalCurrency()
        sysUser()
    End Sub
    ''' <summary>
    ''' Unlike the other estimate loaders, this one takes no argument and uses the _invoiceid field
    ''' directly.
    ''' </summary>
    Public Sub selectPackages()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        ' Clear the table first to avoid duplicates
        Try
            Me.DsFreight.dtPackageItems.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectEstimatePackages"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateID", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If

            Me.MySqlDataAdapter1.Fill(Me.DsFreight.dtPackageItems)

        Catch ex As Exception
            ' Handle the exception if needed
        Finally
            ' Removing the parameter leaves the command empty before it is disposed; the adapter
            ' still holds a reference to it as its SelectCommand.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Builds a single-row dtUser table holding the current user's full name from myUserFullName.
    ''' The table is cleared first, so repeated calls never add a second row.
    ''' </summary>
    Private Sub sysUser()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim col As DataColumn
        Dim row As DataRow
        Me.dsPettyCash.dtUser.Clear()
        Try
            col = Me.dsPettyCash.Tables("dtUser").Columns(0)
            row = Me.dsPettyCash.Tables("dtUser").NewRow
            row("user") = myUserFullName
            Me.dsPettyCash.dtUser.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Fills dtLevies with the levies for the given estimate id through the
    ''' selectEstimateLeviesCurrency procedure.
    ''' </summary>
    Public Sub selectInvoiceLevies(pEstimateID As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        ' Clear the table first to avoid duplicates
        Try
            Me.DsInvoice.dtLevies.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectEstimateLeviesCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateID", pEstimateID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If

            Me.MySqlDataAdapter1.Fill(Me.DsInvoice.dtLevies)

        Catch ex As Exception
            ' Handle the exception if needed
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The parameter shadows the _invoiceid field. showreport passes the field, so both hold the
    ''' same value there.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Me.DsInvoice.dtInvoiceCurrency.Clear()
        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "estimatebyClientCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid1", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                ' Here Fill sits inside the If, and errors are shown in a MessageBox. This makes
                ' it the only loader in this form that reports a failure to the user.
                Me.MySqlDataAdapter1.Fill(Me.DsInvoice.dtInvoiceCurrency)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Fills dtTaxes1 from selectestimateTaxesCurrency for the given estimate id.
    ''' </summary>
    Public Sub selectInvoiceTaxes(pinvoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        ' Clear the table first to avoid duplicates
        Try
            Me.DsInvoice.dtTaxes1.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectestimateTaxesCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateID", pinvoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If

            Me.MySqlDataAdapter1.Fill(Me.DsInvoice.dtTaxes1)

        Catch ex As Exception
            ' Handle the exception if needed
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the detail-line table in the separate DsInvoiceDetail dataset, rather than DsInvoice,
    ''' from estimatedetailCurrency.
    ''' </summary>
    Public Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        ' Clear the table first to avoid duplicates
        Try
            Me.DsInvoiceDetail.dtInvoiceDetailsCurrency.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "estimatedetailCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid", pinvoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If

            Me.MySqlDataAdapter1.Fill(Me.DsInvoiceDetail.dtInvoiceDetailsCurrency)

        Catch ex As Exception
            ' Handle the exception if needed
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    ' Reads the whole companydetails table without a filter. The target table is
                    ' cleared just before Fill, so rerunning gives no duplicates.
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If

            Me.DsFreight.dtCompanyDetails.Clear()
            Me.MySqlDataAdapter1.Fill(Me.DsFreight.dtCompanyDetails)

        Catch ex As Exception
        Finally

            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    Private Sub loadclientcredits()
        Dim cmmd As New MySql.Data.MySqlClient.MySqlCommand
        Try


            If mycon.connect Then
                With cmmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    ' Credits are matched on both client and house id, using the values stored by
                    ' the constructor. With the parameterless constructor both are 0.
                    .CommandText = "select * from clientcredits where clientid = @clientid and houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _HseID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmmd
            End If

            MySqlDataAdapter1.Fill(Me.DsInvoice.dtcredits)

        Catch ex As Exception
        Finally
            cmmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Builds a clientinvoice that carries only the estimate id, with every other argument left
    ''' empty or zero, and reads its ClientinvoiceCurrency list. The rate is taken from that list
    ''' and written as the only row of dtCurRate. showreport does not call this method.
    ''' </summary>
    Private Sub loadInvoiceCurrency()
        Dim cinv As New clientinvoice(_invoiceid, Decimal.Zero, Nothing, Nothing, Nothing,
                                      "", Nothing, "", "", Decimal.Zero,
                                      Decimal.Zero, "", Decimal.Zero, Decimal.Zero, Nothing,
                                      Nothing, Nothing, Nothing, Decimal.Zero, Nothing, Nothing, Decimal.Zero, Decimal.Zero,
                                      Nothing, Nothing, Decimal.Zero, Nothing, "", 0, False, Nothing)
        Dim rslt As ArrayList = cinv.ClientinvoiceCurrency

        If rslt.Count > 0 Then
            ' The rate is the third element (index 2) of the list. For example, a list whose third
            ' item is 1.25 gives curRate 1.25, and an empty list gives 1.
            curRate = CDec(rslt.Item(2))
        ElseIf rslt.Count = 0 Then
            curRate = Decimal.One
        End If

        Dim col As DataColumn
        Dim row As DataRow
        col = Me.DsInvoiceDetail.Tables("dtCurRate").Columns(0)
        row = Me.DsInvoiceDetail.Tables("dtCurRate").NewRow
        ' The row from NewRow is not yet attached to the table, so clearing here does not drop it.
        ' After Rows.Add, the table holds exactly one row.
        Me.DsInvoiceDetail.dtCurRate.Clear()
        row("curRate") = curRate
        Me.DsInvoiceDetail.dtCurRate.Rows.Add(row)
    End Sub
    Public Sub Dates()
        Try

        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Fills dtContainers in DsReports with the container rows for the given estimate from
    ''' selectOceanmasterContainersestimate.
    ''' </summary>
    Public Sub fillContainersDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DsReports.dtContainers.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersestimate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pestimateid", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If

            Me.MySqlDataAdapter1.Fill(Me.DsReports.dtContainers)

        Catch ex As Exception
        Finally

            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' The data must be loaded before both viewers are refreshed, or they would render from empty
    ''' tables.
    ''' </summary>
    Private Sub UIInvoiceCurrency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        showreport()
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer2.RefreshReport()
    End Sub
    ''' <summary>
    ''' Loads the estimate's own currency into DsFreight.dtCurrency. This is a different table from
    ''' DsInvoice.dtCurrency, which LocalCurrency fills.
    ''' </summary>
    Public Sub currency()
        Dim cmmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DsFreight.dtCurrency.Clear()
            If mycon.connect Then
                With cmmd
                    .Connection = mycon._cn
                    .CommandText = "SelectEstimateCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pEstimateid", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmmd
            End If

            Me.MySqlDataAdapter1.Fill(Me.DsFreight.dtCurrency)

        Catch ex As Exception
        Finally
            If cmmd.Connection IsNot Nothing Then cmmd.Connection.Close()
            cmmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads every row of the Currency table, without a filter, into DsInvoice.dtCurrency, after
    ''' clearing it.
    ''' </summary>
    Public Sub LocalCurrency()
        Dim cmdShip As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DsInvoice.dtCurrency.Clear()
            If mycon.connect Then
                With cmdShip
                    .Connection = mycon._cn
                    .CommandText = "Select * from Currency"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmdShip
            End If

            Me.MySqlDataAdapter1.Fill(Me.DsInvoice.dtCurrency)

        Catch ex As Exception

        Finally

            If cmdShip.Connection IsNot Nothing Then cmdShip.Connection.Close()
            cmdShip.Dispose()
        End Try

    End Sub
End Class
