' Loads one invoice's data from MySQL into typed datasets and shows it in a report viewer, and
' logs an event whenever the report is printed. On form load, and again on the viewer's refresh,
' companydetails runs first and showreport then calls a fixed series of loaders. Each loader
' clears one table, builds a command on the shared mycon connection, points a shared data
' adapter's SelectCommand at it and fills the table. The invoice, client and house ids given to
' the constructor are the keys those loaders query by. Loader errors are caught and discarded, so
' a failed query leaves its table empty rather than stopping the report.
Imports System.Data
Imports System.Linq
Public Class UIInvoice
    ''' <summary>
    ''' Connection wrapper shared by every loader: each one calls connect, then builds its command
    ''' on _cn.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Client key; only loadclientcredits reads it.
    ''' </summary>
    Dim _clientid As Integer

    ''' <summary>
    ''' Defaults to 0, so a form built with the parameterless constructor queries invoice 0.
    ''' </summary>
    Dim _invoiceid As Integer = 0
    ''' <summary>
    ''' House key, used for credits, package descriptions, the transit port and the print log entry.
    ''' </summary>
    Dim _HseID As Integer
    ''' <summary>
    ''' Set only by the four-argument constructor and read in Load; both branches there show the
    ''' toolbar and the print button.
    ''' </summary>
    Dim _vw As Boolean
    ''' <summary>
    ''' Leaves every id at its default, so the loaders run with invoice 0 and client and house 0.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Stores the keys that the loaders read later; _vw stays False.
    ''' </summary>
    Sub New(ByVal invID As Integer, ByVal clID As Integer, hsID As Integer)
        InitializeComponent()
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID

    End Sub
    ''' <summary>
    ''' Same as the three-argument constructor, but also sets the view flag that Load checks.
    ''' </summary>
    Sub New(ByVal invID As Integer, ByVal clID As Integer, hsID As Integer, ByVal vw As Boolean)
        InitializeComponent()
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
        _vw = vw

    End Sub
    ''' <summary>
    ''' Tables must be filled before RefreshReport, or the viewer renders with empty data; any
    ''' exception here is swallowed and the form still opens.
    ''' </summary>
    Private Sub UIInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            If _vw = True Then

                rptvInvoice.ShowPrintButton = True
                rptvInvoice.ShowToolBar = True
            Else

                rptvInvoice.ShowPrintButton = True
                rptvInvoice.ShowToolBar = True
            End If

            Call companydetails()
            showreport()
            rptvInvoice.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' SUM over no matching rows yields NULL, and IFNULL turns that into 0, so the table always
    ''' gets one row: credits of 50 and 25 give 75, none gives 0.
    ''' </summary>
    Private Sub loadclientcredits()
        Dim tcmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsInvoice.dtcredits.Clear()
            If mycon.connect Then
                With tcmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    .CommandText = "SELECT IFNULL(SUM(credit),0) credit FROM clientcredits where clientid = @pclientid and  houseid = @phouseid"
                    .Parameters.AddWithValue("@pclientid", _clientid)
                    .Parameters.AddWithValue("@phouseid", _HseID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = tcmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
        Catch ex As Exception
        Finally
            tcmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Bank names come from a parameterless stored procedure and go into the DAccounting dataset
    ''' rather than dsInvoice.
    ''' </summary>
    Private Sub loadBanks()
        Dim tcmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DAccounting.dtBankName.Clear()
            If mycon.connect Then
                With tcmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankInvoice"

                End With
                Me.MySqlDataAdapter1.SelectCommand = tcmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtBankName)
        Catch ex As Exception
        Finally
            tcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Every loader reassigns MySqlDataAdapter1.SelectCommand (fillDTInvoicedetails uses
    ''' MySqlDataAdapter2 instead), so they must run one after another. currency and taxes are not
    ''' called here; only the refresh handler loads them.
    ''' </summary>
    Sub showreport()
        DsFreight.dtInvoice.Clear()
        Call MatchLInvoice()
        fillDT(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        selectInvoiceLevies(_invoiceid)
        selectInvoiceTaxes(_invoiceid)
        fillInvoiceDiscounts(_invoiceid)
        loadclientcredits()
        Call watermark()
        Call loadpkgDescription()
        Call loadBanks()
        fillContainersDT(_invoiceid)
        loadTransitPort()
    End Sub
    ''' <summary>
    ''' Closes the connection in Finally, so the next loader's connect call has to open it again.
    ''' </summary>
    Sub currency()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsFreight.dtCurrency.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectLocalCurrency"
                    .CommandType = CommandType.StoredProcedure
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsFreight.dtCurrency)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other loaders, this one does not clear Taxes before Fill, so rows from earlier
    ''' refreshes stay in the table, and Fill adds to them or merges them by primary key if the
    ''' table has one.
    ''' </summary>
    Sub taxes()
        Dim tcmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With tcmd
                    .Connection = mycon._cn
                    .CommandText = "select * from taxes"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = tcmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.Taxes)
        Catch ex As Exception
        Finally
            If tcmd.Connection IsNot Nothing Then tcmd.Connection.Close()
            tcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The parameter hides the field of the same name; callers pass the field's value. The stored
    ''' procedure expects the parameter name pinvoiceid1.
    ''' </summary>
    Sub fillDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' dtInvoice is cleared here as well as in showreport, so this method can also be
            ' called on its own.
            DsFreight.dtInvoice.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsFreight.dtInvoice)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Copies the MatchJobInvoiceNumber column of every companydetails row into dtMatchJob. The
    ''' query has no placeholder, so the result does not depend on the invoice.
    ''' </summary>
    Sub MatchLInvoice()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsFreight.dtMatchJob.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "Select MatchJobInvoiceNumber from companydetails"
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsFreight.dtMatchJob)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Container rows for the invoice go into the DsReports dataset, the only table in this form
    ''' that does.
    ''' </summary>
    Sub fillContainersDT(ByVal _invoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsReports.dtContainers.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersInvoice"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsReports.dtContainers)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reads every row of the watermark table, so the report gets whatever watermark text is stored
    ''' there.
    ''' </summary>
    Sub watermark()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsInvoice.dtwaterMark.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select watermark from watermark"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtwaterMark)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtDiscount from a stored procedure that, going by its name, returns the invoice's
    ''' total discount; the table is in DAccounting, beside the bank names.
    ''' </summary>
    Sub fillInvoiceDiscounts(ByVal _invoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DAccounting.dtDiscount.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDiscount)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Clear runs outside the Try, so an exception from it reaches the caller, unlike in the other
    ''' loaders.
    ''' </summary>
    Public Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        DsFreight.dtInvoiceDetails.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicedetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                ' Uses the second adapter, so this fill does not change MySqlDataAdapter1's
                ' SelectCommand.
                Me.MySqlDataAdapter2.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter2.Fill(DsFreight.dtInvoiceDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads every companydetails row; both Load and the refresh handler call it before showreport.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        DsFreight.dtCompanyDetails.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Passes the house id as the stored procedure's pnorrarixid parameter.
    ''' </summary>
    Private Sub loadpkgDescription()
        Dim tcmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsInvoice.dtPackageDescription.Clear()
            If mycon.connect Then
                With tcmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagedescription"
                    .Parameters.AddWithValue("pnorrarixid", _HseID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = tcmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtPackageDescription)
        Catch ex As Exception
        Finally
            ' Disposes the command without closing the connection, so the connection stays as
            ' connect left it.
            tcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Transit port rows for the house go into DsFreight beside the invoice tables.
    ''' </summary>
    Private Sub loadTransitPort()
        Dim tcmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsFreight.dtTransitPort.Clear()
            If mycon.connect Then
                With tcmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipTransitPort"
                    .Parameters.AddWithValue("phouseid", _HseID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = tcmd
            End If
            Me.MySqlDataAdapter1.Fill(DsFreight.dtTransitPort)
        Catch ex As Exception
        Finally
            tcmd.Dispose()
        End Try
    End Sub
    Private Sub rptvInvoice_Load(sender As Object, e As EventArgs) Handles rptvInvoice.Load

    End Sub
    ''' <summary>
    ''' The viewer's refresh reloads everything Load does, then adds currency and taxes before
    ''' redrawing. The event arguments are never cancelled, so the viewer carries on with its own
    ''' refresh.
    ''' </summary>
    Private Sub rptvInvoice_ReportRefresh(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles rptvInvoice.ReportRefresh

        Call companydetails()
        showreport()
        currency()
        taxes()
        rptvInvoice.RefreshReport()
    End Sub

    ''' <summary>
    ''' The invoice's tax lines go into dtTaxes1, which is separate from the Taxes table filled by
    ''' taxes().
    ''' </summary>
    Public Sub selectInvoiceTaxes(ByVal pinvoiceid As Integer)
        Dim tcmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsInvoice.dtTaxes1.Clear()
            If mycon.connect Then
                With tcmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = tcmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtTaxes1)
        Catch ex As Exception
        Finally
            ' Clears the parameters before closing the connection and disposing the command.
            tcmd.Parameters.Clear()
            If tcmd.Connection IsNot Nothing Then tcmd.Connection.Close()
            tcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as selectInvoiceTaxes, filling dtLevies for the invoice instead.
    ''' </summary>
    Public Sub selectInvoiceLevies(ByVal pinvoiceid As Integer)
        Dim tcmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsInvoice.dtLevies.Clear()
            If mycon.connect Then
                With tcmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceLevies"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = tcmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtLevies)
        Catch ex As Exception
        Finally
            tcmd.Parameters.Clear()
            If tcmd.Connection IsNot Nothing Then tcmd.Connection.Close()
            tcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Records the print against the house with the current user, empty name and ID fields, and the
    ''' event name INVOICE PRINTED. If connect returns False, nothing is logged.
    ''' </summary>
    Private Sub rptvInvoice_Print(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.ReportPrintEventArgs) Handles rptvInvoice.Print
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryNotePrinted"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseid", _HseID)
                    .Parameters.AddWithValue("puserid", myuserid)
                    .Parameters.AddWithValue("pName", String.Empty)
                    .Parameters.AddWithValue("pIDType", String.Empty)
                    .Parameters.AddWithValue("pIDNumber", String.Empty)
                    .Parameters.AddWithValue("pEventName", "INVOICE PRINTED")
                    .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
            ' Unlike the loaders, a failure here is shown to the user in a message box instead of
            ' being swallowed.
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
End Class
