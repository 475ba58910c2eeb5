' Loads the data tables behind a custom invoice report from MySQL, shows them in a report viewer,
' and writes an audit event when the invoice is printed. A constructor records the invoice, client
' and house ids. Load then fills company details and calls showreport, whose loaders each clear
' one table, run a query or stored procedure on the shared mycon connection through a shared
' adapter, and close the connection again. Invoice-level tables are keyed by the invoice id, while
' credits, package descriptions, transit ports and the print log are keyed by the house id. A
' viewer refresh repeats the whole load and also fills the currency and tax tables.
Imports MySql.Data.MySqlClient
Public Class UIInvoiceCustom
    ''' <summary>
    ''' Every loader shares this one connection object: each calls connect, attaches mycon._cn to
    ''' its own command, and closes it in Finally, so no connection stays open between loaders.
    ''' </summary>
    Dim mycon As LansaVex.conn = New LansaVex.conn
    Private _clientid As Integer
    ''' <summary>
    ''' Assigning Nothing to an Integer gives 0, so after the parameterless constructor the invoice
    ''' queries run with invoice id 0.
    ''' </summary>
    Dim _invoiceid As Integer = Nothing
    ''' <summary>
    ''' The house id, not the invoice id, keys client credits, package descriptions, the transit
    ''' port and the print audit record.
    ''' </summary>
    Dim _HseID As Integer
    ''' <summary>
    ''' When True, the viewer hides its print button and toolbar, giving a view-only invoice; the
    ''' first two constructors leave it False.
    ''' </summary>
    Dim _vw As Boolean
    ''' <summary>
    ''' With this constructor all three ids stay 0 and the viewer keeps its print controls.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(invID As Integer, clID As Integer, hsID As Integer)
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
    End Sub
    ''' <summary>
    ''' Same as the three-id constructor, but passing vw = True opens the invoice view-only.
    ''' </summary>
    Public Sub New(invID As Integer, clID As Integer, hsID As Integer, vw As Boolean)
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
        _vw = vw
    End Sub
    ''' <summary>
    ''' The toolbar state is set before any data loads. Company details are filled first, then
    ''' showreport, and RefreshReport runs last so the viewer renders with the filled tables. Errors
    ''' inside each loader are shown by that loader; this Catch handles only what escapes them.
    ''' </summary>
    Private Sub UIInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If _vw = True Then
                rptvInvoice.ShowPrintButton = False
                rptvInvoice.ShowToolBar = False
            Else
                rptvInvoice.ShowPrintButton = True
                rptvInvoice.ShowToolBar = True
            End If
            companydetails()
            showreport()
            rptvInvoice.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Puts a single total-credit row into dtcredits. IFNULL turns an empty set into 0, so a client
    ''' with credits of 50 and 25 for the house gives one row of 75, and a client with none still
    ''' gives one row of 0.
    ''' </summary>
    Private Sub loadclientcredits()
        Dim cmd As New MySqlCommand
        Try
            dsInvoice.dtcredits.Clear()
            ' If connect returns False, the table stays empty because it was cleared just before.
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    .CommandText = "SELECT IFNULL(SUM(credit),0) credit FROM clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", _clientid)
                    .Parameters.AddWithValue("@houseid", _HseID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtcredits)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Connection is set only after connect succeeds, so this check avoids touching a
            ' command that never got a connection.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The stored procedure takes no parameters, so the bank list does not depend on the invoice,
    ''' client or house.
    ''' </summary>
    Private Sub loadBanks()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtBankName.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankInvoice"

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DAccounting.dtBankName)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' dtInvoice is cleared here and again inside fillDT. Each call below clears and fills its own
    ''' table, so calling showreport a second time replaces the earlier rows instead of adding to
    ''' them.
    ''' </summary>
    Public Sub showreport()
        DsFreight.dtInvoice.Clear()
        MatchLInvoice()
        fillDT(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        selectInvoiceLevies(_invoiceid)
        selectInvoiceTaxes(_invoiceid)
        fillInvoiceDiscounts(_invoiceid)
        loadclientcredits()
        watermark()
        loadpkgDescription()
        loadBanks()
        fillContainersDT(_invoiceid)
        loadTransitPort()
    End Sub
    ''' <summary>
    ''' Called only from the ReportRefresh handler, so dtCurrency stays empty after the first Load
    ''' until the viewer is refreshed.
    ''' </summary>
    Sub currency()
        Dim cmd As New MySqlCommand
        Try
            DsFreight.dtCurrency.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectLocalCurrency"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Also filled only on ReportRefresh. Unlike the other loaders, it does not clear
    ''' dsInvoice.Taxes before filling it.
    ''' </summary>
    Sub taxes()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from taxes"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.Taxes)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The parameter shadows the field of the same name, so the value passed in, not the field, is
    ''' sent to the procedure.
    ''' </summary>
    Sub fillDT(_invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            DsFreight.dtInvoice.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclient"
                    .CommandType = CommandType.StoredProcedure
                    ' MySQL binds procedure arguments by name, so this name must match the
                    ' procedure's declaration; here it differs from the pinvoiceid used by the
                    ' other invoice procedures.
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtInvoice)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reads the MatchJobInvoiceNumber column from every row of companydetails into dtMatchJob. The
    ''' query has no placeholder, so the invoice id added below is not part of the statement text.
    ''' </summary>
    Sub MatchLInvoice()
        Dim cmd As New MySqlCommand
        Try
            DsFreight.dtMatchJob.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "Select MatchJobInvoiceNumber from companydetails"
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtMatchJob)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Public, so the container list can be reloaded for any invoice id without rerunning the whole
    ''' report.
    ''' </summary>
    Public Sub fillContainersDT(_invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            DsReports.dtContainers.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersInvoice"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtContainers)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Copies every row of the watermark table into dtwaterMark; the query has no filter.
    ''' </summary>
    Sub watermark()
        Dim cmd As New MySqlCommand
        Try
            dsInvoice.dtwaterMark.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select watermark from watermark"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtwaterMark)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtDiscount with the discount total that the procedure returns for the given invoice.
    ''' </summary>
    Sub fillInvoiceDiscounts(_invoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtDiscount.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DAccounting.dtDiscount)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Uses MySqlDataAdapter2 instead of the shared MySqlDataAdapter1. Its Clear runs outside the
    ''' Try, so an error there goes up to showreport and on to the caller's handler.
    ''' </summary>
    Sub fillDTInvoicedetails(pinvoiceid As Integer)
        Dim cmd As New MySqlCommand()
        DsFreight.dtInvoiceDetails.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicedetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter2.SelectCommand = cmd
                MySqlDataAdapter2.Fill(DsFreight.dtInvoiceDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Called before showreport in both Load and the refresh handler, so company details are always
    ''' filled before the invoice tables.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlCommand()
        DsFreight.dtCompanyDetails.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = System.Data.CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The house id is sent under the procedure parameter name pnorrarixid, which must match the
    ''' procedure's declaration.
    ''' </summary>
    Private Sub loadpkgDescription()
        Dim cmd As New MySqlCommand
        Try
            dsInvoice.dtPackageDescription.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagedescription"
                    .Parameters.AddWithValue("pnorrarixid", _HseID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtPackageDescription)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtTransitPort with the transit port that the procedure returns for the house id.
    ''' </summary>
    Private Sub loadTransitPort()
        Dim cmd As New MySqlCommand
        Try
            DsFreight.dtTransitPort.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipTransitPort"
                    .Parameters.AddWithValue("phouseid", _HseID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtTransitPort)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub rptvInvoice_Load(sender As Object, e As EventArgs) Handles rptvInvoice.Load

    End Sub
    ''' <summary>
    ''' Reruns the full load and also fills the currency and tax tables, which Load does not fill.
    ''' e.Cancel is left unset, so the viewer's own refresh also proceeds.
    ''' </summary>
    Private Sub rptvInvoice_ReportRefresh(sender As Object, e As ComponentModel.CancelEventArgs) Handles rptvInvoice.ReportRefresh
        companydetails()
        showreport()
        currency()
        taxes()
        rptvInvoice.RefreshReport()
    End Sub
    ''' <summary>
    ''' Fills dtTaxes1 with the tax lines for the given invoice; it is called after the levies
    ''' within showreport.
    ''' </summary>
    Sub selectInvoiceTaxes(pinvoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            dsInvoice.dtTaxes1.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtTaxes1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtLevies with the levy lines for the given invoice.
    ''' </summary>
    Sub selectInvoiceLevies(pinvoiceid As Integer)
        Dim cmd As New MySqlCommand
        Try
            dsInvoice.dtLevies.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceLevies"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtLevies)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes an "INVOICE PRINTED" audit event keyed by house id, not invoice id, with empty name
    ''' and ID fields. Errors are shown and e.Cancel is never set, so printing goes ahead even
    ''' if the audit write fails.
    ''' </summary>
    Private Sub rptvInvoice_Print(sender As Object, e As Microsoft.Reporting.WinForms.ReportPrintEventArgs) Handles rptvInvoice.Print
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryNotePrinted"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseid", _HseID)
                    ' Sends the value of myuserid as it stands, so the audit row records whichever
                    ' user id that member holds at print time.
                    .Parameters.AddWithValue("puserid", myuserid)
                    .Parameters.AddWithValue("pName", "")
                    .Parameters.AddWithValue("pIDType", "")
                    .Parameters.AddWithValue("pIDNumber", "")
                    .Parameters.AddWithValue("pEventName", "INVOICE PRINTED")
                    .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs whether or not the insert succeeded, so a failed audit write still releases the
            ' connection before printing continues.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

End Class
