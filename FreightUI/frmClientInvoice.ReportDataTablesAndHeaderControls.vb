' Loads invoice and report data from MySQL into typed dataset tables and handles the form's header
' controls. Each loader runs a stored procedure or text query through the shared MySqlDataAdapter1
' on mycon._cn. Each loader replaces the adapter's SelectCommand, fills a dataset table and
' returns that table, or Nothing on an exception. The selection handlers copy values from the
' chosen combo item into form-level fields such as ClientID, CurrencyId, termId and the Dr account
' fields. The Load handler reads currencies and terms, then an existing invoice when OldInvoiceID
' is set, then clients in the background, and finally selects the default currency.
Imports System.Data.OleDb

Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports LansaVex
Partial Public Class frmClientInvoice
    Inherits System.Windows.Forms.Form

    'deposit region

    Public Function currency(ByVal _invoiceid As Integer) As DataTable
        ' The command is created outside the Try so the Finally block can always reach it and
        ' dispose it.
        Dim comm As New MySqlCommand
        Try
            ' Clearing first makes the returned table hold only this invoice's currency rows,
            ' because Fill adds to whatever rows are already there.
            dsFreight.dtCurrency.Clear()

            ' When connect returns False, Fill is skipped and the cleared, empty table is returned
            ' rather than Nothing, so callers see zero rows.
            If mycon.connect Then

                With comm
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceCurrency"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pInvoiceId", _invoiceid)
                End With
                ' MySqlDataAdapter1 is shared by every loader here, so its SelectCommand is
                ' overwritten on each call.
                MySqlDataAdapter1.SelectCommand = comm
                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If

            ' The dataset's own table object is returned, so a later call that clears dtCurrency
            ' also empties the table the caller is holding.
            currency = dsFreight.dtCurrency

        Catch ex As Exception
            ' Any failure, including one thrown by Clear, yields Nothing, so callers must handle
            ' both Nothing and an empty table.
            currency = Nothing
        Finally
            ' Connection stays Nothing when connect returned False, and the check stops Close from
            ' being called on it.
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Fills dsInvoice.Taxes with the entire taxes table and returns nothing. Errors are swallowed,
    ''' so a failed read leaves the table as it was.
    ''' </summary>
    Public Sub taxes()
        Dim comm As New MySqlCommand
        Try
            If mycon.connect Then

                With comm
                    .Connection = mycon._cn
                    .CommandText = "select * from taxes"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = comm

                MySqlDataAdapter1.Fill(dsInvoice.Taxes)
            End If


        Catch ex As Exception

        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the invoice header through invoicebyclient. The parameter name pinvoiceid1 must match
    ''' the procedure's declared parameter, or the call fails and Nothing is returned.
    ''' </summary>
    Public Function fillDT(ByVal _invoiceid As Integer) As DataTable
        Dim comm As New MySqlCommand
        Try
            dsFreight.dtInvoice.Clear()

            If mycon.connect Then

                With comm
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                End With

                MySqlDataAdapter1.SelectCommand = comm

                MySqlDataAdapter1.Fill(dsFreight.dtInvoice)
            End If


            fillDT = dsFreight.dtInvoice

        Catch ex As Exception
            fillDT = Nothing
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Fills DsReports.dtContainers with the container rows the procedure returns for the given
    ''' invoice id.
    ''' </summary>
    Public Function fillContainersDT(ByVal _invoiceid As Integer) As DataTable
        Dim comm As New MySqlCommand
        Try
            DsReports.dtContainers.Clear()
            If mycon.connect Then

                With comm
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersInvoice"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = comm
                MySqlDataAdapter1.Fill(DsReports.dtContainers)
            End If

            fillContainersDT = DsReports.dtContainers

        Catch ex As Exception
            fillContainersDT = Nothing
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Reads the watermark column with a plain text query and no parameters into
    ''' dsInvoice.dtwaterMark.
    ''' </summary>
    Public Function watermark() As DataTable
        Dim comm As New MySqlCommand
        Try

            dsInvoice.dtwaterMark.Clear()
            If mycon.connect Then
                With comm
                    .Connection = mycon._cn
                    .CommandText = "select watermark from watermark"
                    .CommandType = CommandType.Text

                End With

                MySqlDataAdapter1.SelectCommand = comm
                MySqlDataAdapter1.Fill(dsInvoice.dtwaterMark)
            End If


            watermark = dsInvoice.dtwaterMark

        Catch ex As Exception
            watermark = Nothing
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Fills DAccounting.dtDiscount from selectTotalInvoicediscount for the given invoice.
    ''' </summary>
    Public Function fillInvoiceDiscounts(ByVal _invoiceid As Integer) As DataTable
        Dim comm As New MySqlCommand
        Try
            DAccounting.dtDiscount.Clear()
            If mycon.connect Then

                With comm
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With

                MySqlDataAdapter1.SelectCommand = comm

                MySqlDataAdapter1.Fill(DAccounting.dtDiscount)
            End If


            fillInvoiceDiscounts = DAccounting.dtDiscount

        Catch ex As Exception
            fillInvoiceDiscounts = Nothing
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try

    End Function

    Public Function fillDTInvoicedetails(ByVal pinvoiceid As Integer) As DataTable
        Dim comm As New MySqlCommand
        ' Clear runs before the Try here, so an exception from it reaches the caller instead of
        ' turning into a Nothing result.
        dsFreight.dtInvoiceDetails.Clear()
        Try
            If mycon.connect Then

                With comm
                    .Connection = mycon._cn
                    .CommandText = "invoicedetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = comm

                MySqlDataAdapter1.Fill(dsFreight.dtInvoiceDetails)
            End If
            fillDTInvoicedetails = dsFreight.dtInvoiceDetails

        Catch ex As Exception
            fillDTInvoicedetails = Nothing
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function

    Private Function companydetails() As DataTable
        Dim comm As New MySqlCommand
        ' As in fillDTInvoicedetails, Clear sits outside the Try. The whole companydetails table
        ' is read with a text query.
        dsFreight.dtCompanyDetails.Clear()
        Try
            If mycon.connect Then
                With comm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = comm
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If

            companydetails = dsFreight.dtCompanyDetails
        Catch ex As Exception
            companydetails = Nothing
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' The house id is passed to selectpackagedescription as its pnorrarixid parameter.
    ''' </summary>
    Private Function loadpkgDescription(ByVal hseID As Integer) As DataTable
        Dim comm As New MySqlCommand
        Try
            dsInvoice.dtPackageDescription.Clear()
            If mycon.connect Then
                With comm
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagedescription"
                    .Parameters.AddWithValue("pnorrarixid", hseID)
                End With
                MySqlDataAdapter1.SelectCommand = comm
                MySqlDataAdapter1.Fill(dsInvoice.dtPackageDescription)
            End If
            loadpkgDescription = dsInvoice.dtPackageDescription
        Catch ex As Exception
            loadpkgDescription = Nothing
        Finally
            ' This Finally disposes only the command. Unlike the loaders above, it does not close
            ' mycon._cn.
            comm.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Fills dsFreight.dtTransitPort from selectShipTransitPort, passing the house id as phouseid.
    ''' </summary>
    Private Function loadTransitPort(ByVal hseID As Integer) As DataTable
        Dim comm As New MySqlCommand
        Try
            dsFreight.dtTransitPort.Clear()
            If mycon.connect Then
                With comm
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipTransitPort"
                    .Parameters.AddWithValue("phouseid", hseID)
                End With
                MySqlDataAdapter1.SelectCommand = comm
                MySqlDataAdapter1.Fill(dsFreight.dtTransitPort)
            End If
            loadTransitPort = dsFreight.dtTransitPort
        Catch ex As Exception
            loadTransitPort = Nothing
        Finally
            comm.Dispose()
        End Try

    End Function
#Region "Controls"
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            ' If nothing is selected, CType gives Nothing and reading clientid throws. The Catch
            ' then leaves ClientID unchanged and skips both reloads.
            ClientID = CType(cboClient.SelectedItem, client).clientid
            loadContacts()
            loadInvoiceCustomersByClient()

        Catch ex As Exception
        End Try


    End Sub

    Private Sub lvClearingBilling_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvClearingBilling.DoubleClick
        Try
            Cursor.Current = Cursors.WaitCursor
            ' When flagSelect is set, the current invoice is dropped first. btnExit is relabelled
            ' and clicked, PerformClick runs its Click handler at once, and the flag is reset
            ' before selectClient runs.
            If flagSelect = False Then
                selectClient()

            Else
                btnExit.Text = "&Cancel Invoice"
                btnExit.PerformClick()
                flagSelect = False
                selectClient()
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub

    Private Sub rbETA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lnkUpdateBL_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkUpdateBL.LinkClicked
        ' Opens FullLoad for mbl as a child window of MainForm1 without blocking this form.
        Dim frm As New FullLoad(mbl, 0, "")
        frm.MdiParent = MainForm1
        frm.Show()
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            ' An empty combo text skips the handler entirely. Otherwise the rate and symbol are
            ' shown, and then charges, receivables, tax tables and deposit accounts are reloaded
            ' for the new CurrencyId.
            If cboCurrency.Text.Length > 0 Then
                CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
                CurrencyRate = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
                ' CurrencyRate is converted implicitly to text for the label.
                lblRate.Text = CurrencyRate
                lblCurr1.Text = CType(cboCurrency.SelectedItem, freightcurrency).currencysymbol
                loadchargesCurrency()
                loadAccountReceivables()
                loadTaxTables()
                cb.SelectCustomerDepositAccount(cboDepositAccount, CurrencyId)
                ' Only a new invoice (OldInvoiceID = 0) loses its lvResults lines on a currency
                ' change. An invoice opened for editing keeps them.
                If OldInvoiceID = 0 Then lvResults.Items.Clear()

            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub cboAccountsReceivable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAccountsReceivable.SelectedIndexChanged
        Try
            ' Both ids are reset to 0 first. If the cast on the next lines throws because nothing
            ' is selected, they stay 0 rather than keeping the previous account.
            DrAccountID = 0
            DrAccountItemID = 0
            DraccType = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountType
            DrAccountID = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountId
            DrAccountItemID = CType(cboAccountsReceivable.SelectedItem, accountItem).AccountItemId
            DrAccountItemName = CType(cboAccountsReceivable.SelectedItem, accountItem).AccountItemName
            DrAccountName = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountName
            If Not DrAccountItemName Is "" Then
                DrAccountName = DrAccountItemName

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lblClientBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblClientBalance.Click

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until UITerms closes, and the terms combo is then reloaded so a newly
    ''' added term appears.
    ''' </summary>
    Private Sub btnAddTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddTerm.Click
        Dim frm As New UITerms
        frm.ShowDialog()
        loadTerms()
    End Sub

    Private Sub cboTerms_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTerms.SelectedIndexChanged
        Try
            termId = CType(cboTerms.SelectedItem, clientinvoiceterm).clientinvoicetermid
            ' The due date is the invoice date plus the term's NoOfDays, so a 30-day term puts
            ' dtpDueDate 30 days after dtpInvoiceDate. A later change to the invoice date does not
            ' move it until a term is chosen again.
            dtpDueDate.Value = dtpInvoiceDate.Value.AddDays(CType(cboTerms.SelectedItem, clientinvoiceterm).NoOfDays)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDepositAccount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDepositAccount.SelectedIndexChanged
        ' Fills the _Dep account fields the same way the receivables handler fills the Dr fields.
        ' Here the fields are not reset to 0 first, and there is no Try.
        If Not cboDepositAccount.Text Is "" Then
            DraccType_Dep = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountType
            DrAccountID_Dep = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountId
            DrAccountItemID_Dep = CType(cboDepositAccount.SelectedItem, accountItem).AccountItemId
            DraccountItemName_Dep = CType(cboDepositAccount.SelectedItem, accountItem).AccountItemName
            DrAccountName_Dep = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountName
            If Not DraccountItemName_Dep Is "" Then
                DrAccountName_Dep = DraccountItemName_Dep
            End If
        End If
    End Sub

    Private Sub cboAttention_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAttention.SelectionChangeCommitted
        ' SelectionChangeCommitted fires only when the user commits a choice, so setting
        ' cboAttention from code does not update ClientContactId.
        ClientContactId = CType(cboAttention.SelectedItem, clientcontactperson).contactpersonid
    End Sub

    Private Sub lnkAddContact_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkAddContact.LinkClicked
        Try
            ' The contact dialog opens for the current ClientID and is modal, so loadContacts runs
            ' only after it closes.
            Dim frm As New FreightUI.AddClientContacts(ClientID)
            frm.ShowDialog()
            loadContacts()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub lnkDocs_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkDocs.LinkClicked
        ' Opens document management for HBL as a separate, non-modal window.
        Dim frmdocs As New frmDocumentManagement(HBL)
        frmdocs.WindowState = FormWindowState.Normal
        frmdocs.Show()
    End Sub

    Private Sub lblUsingEstimate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUsingEstimate.Click

    End Sub

    Private Sub MoveItemUp()
        'To move item up, first make sure at least one item selected
        If Me.lvResults.SelectedItems.Count > 0 Then
            ' Only the first selected item is moved, even when several are selected.
            Dim itm As ListViewItem = Me.lvResults.SelectedItems(0)
            'Get items index
            Dim ind As Integer = itm.Index
            If ind > 0 Then
                'User is not trying move first item up, it's OK to move up.
                Me.lvResults.Items.RemoveAt(ind)
                ' RemoveAt followed by Insert moves the same ListViewItem object, so its subitems
                ' stay with it. For example, the item at index 3 is removed and put back at index
                ' 2.
                Me.lvResults.Items.Insert(ind - 1, itm)
                'Give newly moved item the focus
                Me.lvResults.Focus()
                'Select Moved Item
                itm.Selected = True

            End If
        End If
    End Sub
    Private Sub MoveItemDown()
        'Make sure at least one item is selected
        If Me.lvResults.SelectedItems.Count > 0 Then
            Dim itm As ListViewItem = Me.lvResults.SelectedItems(0)
            'get selected item index
            Dim ind As Integer = itm.Index
            ' With 5 items, the item at index 4 is last and stays put, while the item at index 3
            ' moves to index 4.
            If ind < Me.lvResults.Items.Count - 1 Then
                'Move selected down only if item is not the last one
                Me.lvResults.Items.RemoveAt(ind)
                Me.lvResults.Items.Insert(ind + 1, itm)
                Me.lvResults.Focus()
                itm.Selected = True
            End If
        End If
    End Sub

    Private Sub MoveUoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveUoToolStripMenuItem.Click
        MoveItemUp()
    End Sub

    Private Sub MoveDownToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveDownToolStripMenuItem.Click
        MoveItemDown()
    End Sub
#End Region

    Private Sub lnkRate_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkRate.LinkClicked
        ' The currency manager is shown modally, and the currency list is then reloaded so edited
        ' rates reach cboCurrency.
        UIManageCurrency.ShowDialog()
        loadcurrencies()
    End Sub

    ''' <summary>
    ''' The designer sets the caption after ControlBox = False; Mono had sized the window for no caption and keeps that
    ''' size, so the caption covered the bottom strip. The client size is set again once the caption exists.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        ' Assigning ClientSize to itself re-applies it. The IsHandleCreated check limits this to
        ' captions set before the window exists, so later title changes leave the size alone.
        If Not IsHandleCreated Then Me.ClientSize = Me.ClientSize
    End Sub

    Private Async Sub ClientInvoice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Charges button is visible only when ModMain.ChartOfAccounts is True.
        If ModMain.ChartOfAccounts Then
            Me.btnCharges.Visible = True
        Else
            Me.btnCharges.Visible = False
        End If
        ' These two loads run before the Try, so a failure while loading the invoice below does
        ' not stop the currency and term combos being filled.
        loadcurrencies()
        loadTerms()
        Me.CboInvoiceType.Text = "INVOICE"
        Try
            ' A non-zero OldInvoiceID opens an existing invoice, loading its details, contacts and
            ' job details. In edit mode the add and final buttons are enabled and relabelled for
            ' updating. Errors are swallowed so loading continues.
            If OldInvoiceID <> 0 Then

                loadinvoicedetails()
                loadContacts()
                InvoiceJobDetails()

                If Editing = True Then
                    Me.btnAdd.Enabled = True
                    Me.btnFinalOK.Enabled = True
                    Me.btnFinalOK.Text = "&Update Invoice"
                End If
            End If
        Catch ex As Exception

        End Try

        ' Await hands control back to the message loop while clients are fetched, so the form can
        ' be shown before the client combo is filled.
        Await LoadClientsAsync()

        Dim freightcurrency = New currency(0, "")

        Try
            ' The default currency's name is written into cboCurrency.Text. When it matches an
            ' item, the combo selects it, which raises SelectedIndexChanged and runs the currency
            ' handler above.
            freightcurrency = freightcurrency.selectcurrency
            Me.cboCurrency.Text = freightcurrency.currencyname

        Catch ex As Exception

        End Try
    End Sub

    Private Async Function LoadClientsAsync() As Task(Of Task)
        Try
            Dim loader As New loadsticombos
            ' selectClients runs on a thread-pool thread. The Invoke branch below covers code that
            ' resumes off the UI thread, since cboClient may only be touched on the thread that
            ' created it.
            Dim clientList As ArrayList = Await System.Threading.Tasks.Task.Run(Function() loader.selectClients())

            If Me.cboClient.InvokeRequired Then
                Me.cboClient.Invoke(Sub()
                                        UpdateClientCombo(clientList)
                                    End Sub)
            Else
                UpdateClientCombo(clientList)
            End If
        Catch ex As Exception
            ' Failures are reported in a message box and not rethrown, so the Await in the Load
            ' handler always completes and the default currency is still set.
            MessageBox.Show("Error loading clients: " & ex.Message)
        End Try
    End Function

End Class
