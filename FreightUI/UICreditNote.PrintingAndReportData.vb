' Builds and prints an invoice report for a credit-note form, and holds the form's combo-box
' handlers that record the chosen client, currency and ledger accounts. PrintForEldatix drives the
' print path. It points a LocalReport at an RDLC file, feeds it tables from the loader functions
' below, passes it to Export and then calls Print, which sends pages through a PrintDocument. Each
' loader clears a typed table in one of the form's datasets, sets a command on mycon._cn as the
' SelectCommand of the shared MySqlDataAdapter1, fills the table and returns that same table.
' Because the adapter is shared, the loaders run one after another. Each loader returns Nothing on
' any error. The selection handlers copy IDs, names and rates from the selected item into form
' fields for later use.
Imports LansaVex
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Drawing.Printing

Partial Public Class UICreditNote
    Inherits System.Windows.Forms.Form

#Region "Global Variables"

    ''' <summary>
    ''' Sends the report pages to the default printer as two portrait copies. Any exception,
    ''' including the two raised inside, ends in the empty Catch, so the caller cannot tell whether
    ''' printing happened.
    ''' </summary>
    Private Sub Print()
        Try
            ' Print relies on m_streams already holding the rendered pages; an unset or empty list
            ' stops here before any printer is touched.
            If m_streams Is Nothing OrElse m_streams.Count = 0 Then
                Throw New Exception("Error: no stream to print.")
            End If
            Dim printDoc As New PrintDocument()
            ' IsValid checks the PrinterSettings of a new PrintDocument, which name the default
            ' printer.
            If Not printDoc.PrinterSettings.IsValid Then
                Throw New Exception("Error: cannot find the default printer.")
            Else
                ' PrintDocument raises PrintPage once per page during Print, and keeps raising it
                ' while the handler sets HasMorePages.
                AddHandler printDoc.PrintPage, AddressOf PrintPage
                ' The page index goes back to 0 before every run, because Print can be called more
                ' than once on the same form.
                m_currentPageIndex = 0
                printDoc.DefaultPageSettings.Landscape = False
                ' Copies = 2 asks the printer driver for two copies of the whole job.
                printDoc.PrinterSettings.Copies = 2

                printDoc.Print()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Renders one invoice with its related data and prints it. invoID keys the invoice tables;
    ''' houseID keys the credit, package and transit-port tables; clientID is used only for the
    ''' credit total.
    ''' </summary>
    Private Sub PrintForEldatix(invoID As Integer, houseID As Integer, clientID As Integer)
        Dim rp As New LocalReport

        Me.dsFreight.dtInvoice.Clear()

        ' The RDLC file is read from a Reports folder under exeFolder, so it has to be shipped
        ' beside the program.
        rp.ReportPath = Path.Combine(exeFolder, "Reports\rptInvoicePrintDirect.rdlc")
        ' Each ReportDataSource name must match a dataset name declared in the RDLC, and a
        ' declared dataset with no matching source makes rendering fail. The loaders run in this
        ' order, each one replacing the adapter's SelectCommand. A loader that fails passes
        ' Nothing as the data source's value.
        rp.DataSources.Add(New ReportDataSource("dsFreight_dtCompanyDetails", companydetails))
        rp.DataSources.Add(New ReportDataSource("dsFreight_dtInvoice", fillDT(invoID)))
        rp.DataSources.Add(New ReportDataSource("dsFreight_dtInvoiceDetails", fillDTInvoicedetails(invoID)))
        rp.DataSources.Add(New ReportDataSource("dsInvoice_Taxes", selectInvoiceTaxes(invoID)))
        rp.DataSources.Add(New ReportDataSource("dsInvoice_dtLevies", selectInvoiceLevies(invoID)))
        rp.DataSources.Add(New ReportDataSource("DAccounting_dtDiscount", fillInvoiceDiscounts(invoID)))
        ' Credits are summed per client and house, not per invoice.
        rp.DataSources.Add(New ReportDataSource("dsInvoice_dtcredits", loadclientcredits(clientID, houseID)))
        rp.DataSources.Add(New ReportDataSource("dsInvoice_dtWaterMark", watermark()))
        rp.DataSources.Add(New ReportDataSource("dsInvoice_dtPackageDescription", loadpkgDescription(houseID)))
        rp.DataSources.Add(New ReportDataSource("DAccounting_dtBankName", loadBanks))
        rp.DataSources.Add(New ReportDataSource("dsContainers", fillContainersDT(invoID)))
        rp.DataSources.Add(New ReportDataSource("dsFreight_dtTransitPort", loadTransitPort(houseID)))
        rp.DataSources.Add(New ReportDataSource("dsFreight_dtCurrency", currency))

        ' Export runs before Print; Print stops at once if m_streams holds nothing.
        Export(rp)

        Print()


    End Sub

#End Region

    ''' <summary>
    ''' Loads the tax lines of one invoice through the selectInvoiceTaxes procedure into dtTaxes1
    ''' and returns that table itself, so a later call clears what an earlier caller was handed.
    ''' </summary>
    Public Function selectInvoiceTaxes(pinvoiceid As Integer) As DataTable
        Dim cmd As New MySqlCommand
        Try
            Me.dsInvoice.dtTaxes1.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(dsInvoice.dtTaxes1)
            Return Me.dsInvoice.dtTaxes1
        Catch ex As Exception
            Return Nothing
        Finally
            ' The parameters are cleared and the connection closed even when Fill throws, since
            ' Finally runs before Return Nothing hands control back.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Follows the same pattern for levies: dtLevies is cleared, filled by selectInvoiceLevies for
    ''' the invoice and returned. Any error returns Nothing.
    ''' </summary>
    Public Function selectInvoiceLevies(pinvoiceid As Integer) As DataTable
        Dim cmd As New MySqlCommand()

        Try
            Me.dsInvoice.dtLevies.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceLevies"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If

            Me.MySqlDataAdapter1.Fill(dsInvoice.dtLevies)
            Return Me.dsInvoice.dtLevies
        Catch x As Exception
            Return Nothing
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns the total credit for a client at one house as a one-row table with a credit column.
    ''' IFNULL turns the SUM of no rows into 0, so with no matching credits the row reads 0, and
    ''' credits of 50 and 25 give 75.
    ''' </summary>
    Private Function loadclientcredits(cltid As Integer, hseID As Integer) As DataTable
        Dim cmd As New MySqlCommand
        Try
            Me.dsInvoice.dtcredits.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    .CommandText = "SELECT IFNULL(SUM(credit),0) credit FROM clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", cltid)
                    .Parameters.AddWithValue("@houseid", hseID)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If


            Me.MySqlDataAdapter1.Fill(dsInvoice.dtcredits)
            Return Me.dsInvoice.dtcredits
        Catch ex As Exception
            Return Nothing
        Finally
            ' Only the command is disposed here; unlike most loaders in this file, the connection
            ' is not closed.
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Loads bank rows for the invoice through selectbankInvoice, which takes no parameters, into
    ''' DAccounting.dtBankName.
    ''' </summary>
    Private Function loadBanks() As DataTable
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
            End If


            Me.MySqlDataAdapter1.Fill(DAccounting.dtBankName)
            Return Me.DAccounting.dtBankName
        Catch ex As Exception
            Return Nothing
        Finally
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Fills dtCurrency from selectLocalCurrency; the report receives it as dsFreight_dtCurrency.
    ''' </summary>
    Public Function currency() As DataTable
        Dim cmd As New MySqlCommand
        Try
            Me.dsFreight.dtCurrency.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectLocalCurrency"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            Return Me.dsFreight.dtCurrency
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Fills dsInvoice.Taxes with every row of the taxes table. The table is not cleared first, so
    ''' rows from earlier calls remain. Errors are swallowed, and nothing is returned.
    ''' </summary>
    Public Sub taxes()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from taxes"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.Taxes)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the invoice header rows through invoicebyclient. Its parameter is named pinvoiceid1,
    ''' unlike the pinvoiceid used by the other invoice loaders; the name has to match the
    ''' procedure's declaration.
    ''' </summary>
    Public Function fillDT(_invoiceid As Integer) As DataTable
        Dim cmd As New MySqlCommand
        Try
            Me.dsFreight.dtInvoice.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtInvoice)
            Return Me.dsFreight.dtInvoice
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Container rows go to DsReports.dtContainers, a table in a third dataset, and reach the
    ''' report as dsContainers.
    ''' </summary>
    Public Function fillContainersDT(_invoiceid As Integer) As DataTable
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
            End If
            Me.MySqlDataAdapter1.Fill(DsReports.dtContainers)
            Return DsReports.dtContainers
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Reads the watermark column of the watermark table into dtwaterMark for the report's
    ''' dsInvoice_dtWaterMark source.
    ''' </summary>
    Public Function watermark() As DataTable
        Dim cmd As New MySqlCommand
        Try
            Me.dsInvoice.dtwaterMark.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select watermark from watermark"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtwaterMark)
            Return Me.dsInvoice.dtwaterMark
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Loads the invoice's total discount through selectTotalInvoicediscount into
    ''' DAccounting.dtDiscount.
    ''' </summary>
    Public Function fillInvoiceDiscounts(_invoiceid As Integer) As DataTable
        Dim cmd As New MySqlCommand
        Try
            Me.DAccounting.dtDiscount.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDiscount)
            Return Me.DAccounting.dtDiscount
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    Public Function fillDTInvoicedetails(pinvoiceid As Integer) As DataTable
        Dim cmd As New MySqlCommand
        ' This Clear sits outside the Try, so a failure here leaves the method as an exception
        ' instead of as Nothing.
        Me.dsFreight.dtInvoiceDetails.Clear()

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoicedetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If

            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtInvoiceDetails)
            Return Me.dsFreight.dtInvoiceDetails
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    'Company details
    Private Function companydetails() As DataTable
        ' Reads all of companydetails into dtCompanyDetails. As in fillDTInvoicedetails, the table
        ' is cleared outside the Try.
        Dim cmd As New MySqlCommand
        Me.dsFreight.dtCompanyDetails.Clear()

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If

            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            Return Me.dsFreight.dtCompanyDetails
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Loads package descriptions for a house; hseID is passed as the procedure parameter
    ''' pnorrarixid.
    ''' </summary>
    Private Function loadpkgDescription(hseID As Integer) As DataTable
        Dim cmd As New MySqlCommand
        Try
            Me.dsInvoice.dtPackageDescription.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagedescription"
                    .Parameters.AddWithValue("pnorrarixid", hseID)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If

            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtPackageDescription)
            Return Me.dsInvoice.dtPackageDescription
        Catch ex As Exception
            Return Nothing
        Finally
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Loads the transit port for a house through selectShipTransitPort. As in loadclientcredits,
    ''' loadBanks and loadpkgDescription, the Finally disposes the command but does not close the
    ''' connection.
    ''' </summary>
    Private Function loadTransitPort(hseID As Integer) As DataTable
        Dim cmd As New MySqlCommand
        Try
            Me.dsFreight.dtTransitPort.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipTransitPort"
                    .Parameters.AddWithValue("phouseid", hseID)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If

            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtTransitPort)
            Return Me.dsFreight.dtTransitPort
        Catch ex As Exception
            Return Nothing
        Finally
            cmd.Dispose()
        End Try
    End Function

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs)

    End Sub

#Region "load"

#End Region

    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            ' With nothing selected, the cast yields Nothing and reading clientid throws; the
            ' empty Catch then leaves clID at its previous value.
            clID = CType(cboClient.SelectedItem, client).clientid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' With flagSelect False, selectClient runs at once. Otherwise the exit button is relabelled
    ''' Cancel Invoice and clicked through code first; then flagSelect is cleared and selectClient
    ''' runs.
    ''' </summary>
    Private Sub lvClearingBilling_DoubleClick(sender As Object, e As EventArgs)
        Try
            Cursor.Current = Cursors.WaitCursor
            If flagSelect = False Then
                selectClient()
            Else
                ' The caption is changed before PerformClick, so the click runs with that caption
                ' already in place.
                btnExit.Text = "&Cancel Invoice"
                btnExit.PerformClick()
                flagSelect = False
                selectClient()
            End If
            ' If anything above throws, this reset is skipped.
            Cursor.Current = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub


    Private Sub rbETA_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub lnkUpdateBL_LinkClicked(sender As Object, e As EventArgs) Handles lnkUpdateBL.LinkClicked
        ' Opens a FullLoad form for mbl as a non-modal MDI child of MainForm1; the handler keeps
        ' no reference to it.
        Dim jb As New FullLoad(mbl, 0, "")
        jb.MdiParent = My.Forms.MainForm1
        jb.Show()
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged

        Try
            ' An empty combo text skips the whole update, so the stored currency and the dependent
            ' lists stay as they were.
            If cboCurrency.Text.Length > 0 Then
                CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
                CurrencyRate = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate

                ' These reloads run only after CurrencyId and CurrencyRate hold the new selection.
                loadchargesCurrency()
                loadAccountReceivables()
                loadTaxTables()
                cb.loadIncomeAccount(cboDepositAccount)

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Records the credit side of the entry from the selected accountItem.
    ''' </summary>
    Private Sub cboAccountsReceivable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboAccountsReceivable.SelectedIndexChanged
        Try
            ' Both IDs are zeroed first, so a failed cast below leaves them at 0 instead of at a
            ' stale account.
            CrAccountID = 0
            CrAccountItemID = 0

            ' CraccType, CrAccountItemName and CrAccountName are not reset beforehand, so a cast
            ' that fails here or further down leaves some of them at earlier values.
            CraccType = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountType
            CrAccountID = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(cboAccountsReceivable.SelectedItem, accountItem).AccountItemId
            CrAccountItemName = CType(cboAccountsReceivable.SelectedItem, accountItem).AccountItemName
            CrAccountName = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountName

            ' A non-empty item name replaces the account name. For example, an account item named
            ' Freight Sales under an account named Revenue makes CrAccountName read Freight Sales.
            If CrAccountItemName IsNot "" Then
                CrAccountName = CrAccountItemName
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the receivable handler for the debit side and runs only when the combo text is not
    ''' "". It has no Try, so a failed cast escapes the event handler.
    ''' </summary>
    Private Sub cboDepositAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDepositAccount.SelectedIndexChanged

        If cboDepositAccount.Text IsNot "" Then
            DraccType = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountType
            DrAccountID = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountId
            DrAccountItemID = CType(cboDepositAccount.SelectedItem, accountItem).AccountItemId
            DrAccountItemName = CType(cboDepositAccount.SelectedItem, accountItem).AccountItemName
            DrAccountName = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountName

            ' Follows the same rule as the credit side: a set item name becomes DrAccountName.
            If DrAccountItemName IsNot "" Then
                DrAccountName = DrAccountItemName
            End If

        End If

    End Sub

    Private Sub UiGroupBox1_Click(sender As Object, e As EventArgs) Handles UiGroupBox1.Click


    End Sub

End Class
