' Routes the main form's ribbon buttons, application-menu items and explorer-bar items to the
' application's screens. Most handlers either build a fresh form and hand it to showForm, or open
' a form modally with ShowDialog, some of them disposing it once the dialog returns. A few open a
' form modeless with the main form as owner. Explorer-bar items all go through one handler that
' dispatches on the item caption and sets up four record screens as read-only lookups. Logging off
' writes a log entry, hides this form rather than closing it, and opens the login screen.
Imports System.Windows.Forms
Imports LansaVex
Imports LansaVex.xml
Imports LansaVex.consts
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class MainForm1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation before ending the session. On Yes, it writes a USRLGOUT entry through
    ''' Logger with the current user's name and id and the value of GetIp, hides this form, calls
    ''' XMLdisconnect, and then shows the login screen built at the start of the branch. The
    ''' terminateDBConn instance is created before the question, so it exists even when the user
    ''' answers No.
    ''' </summary>
    Private Sub LogOutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krAppBtnLogoff.Click
        Try
            Dim Xmlreader As New terminateDBConn()

            If MessageBox.Show("Are you sure you want to Log off?", "Log Off Freight Office", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Dim LoginScreen As New LoginForm()
                ' The Logger lives only for this With block, and every field is set before Log
                ' runs.
                With (New Logger)
                    .Createdby = myUserName
                    .Activity = "LOGOUT FROM SYSTEM"
                    .ActivityCategory = "USRLGOUT"
                    .CreatorId = myuserid
                    .HostDescription = GetIp()
                    .Log()
                End With
                ' The form is hidden before the disconnect. If XMLdisconnect then throws, the
                ' catch finds Me.Visible False and opens a fresh login screen, and the LoginScreen
                ' built above is never shown.
                Me.Hide()
                Xmlreader.XMLdisconnect()

                LoginScreen.Show()
            Else
                Exit Sub
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' A failure before Hide, such as one from Log, leaves this form visible, so the user
            ' stays on the main form. A new login screen is opened here only after Hide, so the
            ' user is not left without a visible window.
            If Not Me.Visible Then
                Dim NewLogin As New LoginForm()
                NewLogin.Show()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Modal: the handler blocks until the password screen closes, then disposes it, because a form
    ''' closed after ShowDialog is hidden rather than disposed.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krAppBtnPassword.Click
        Dim passwd As New ChangePassword
        passwd.ShowDialog()
        passwd.Dispose()
    End Sub


    Private Sub krbtnChangeCompanyName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnChangeCompanyName.Click
        Dim companies As New UICompanies

        companies.ShowDialog()
        companies.Dispose()
    End Sub


    ''' <summary>
    ''' Same modal open-then-dispose pattern, used for the connection details screen.
    ''' </summary>
    Private Sub mnuDatabaseDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnDatabaseDetails.Click
        Dim sqlcon As New UIDataConnection
        sqlcon.ShowDialog()
        sqlcon.Dispose()
    End Sub

    ''' <summary>
    ''' Items are matched by their exact displayed caption. Renaming an item in the designer, or
    ''' changing its case, silently stops it from opening anything, because there is no Case Else.
    ''' Any exception from the opened screen is caught here and its message is shown.
    ''' </summary>
    Private Sub ExplorerMenu_Click(ByVal sender As Object, ByVal e As Janus.Windows.ExplorerBar.ItemEventArgs) Handles ExplorerMenu.ItemClick
        Try
            Select Case e.Item.Text
                Case "New Customer"
                    ' Raises the ribbon button's Click so that the action wired to that button
                    ' runs. Both entry points then share one path and nothing is opened directly
                    ' here.
                    krbtnCustomers.PerformClick()
                Case "Customer Invoice"
                    ' These three are shown by calling ShowDialog on the name itself.
                    ' UINewEstimate is also built with New elsewhere in this class, so here it is
                    ' the Visual Basic default form instance, which keeps its state between
                    ' openings and is not disposed.
                    frmClientInvoice.ShowDialog()
                Case "Customer Payment"
                    AcceptPayment.ShowDialog()
                Case "Customer Estimate"
                    UINewEstimate.ShowDialog()

                Case "Invoice List"
                    Dim invoices As New UIInvoiceList
                    showForm(invoices)


                ' Same screen as Customer Payment above, so both captions lead to AcceptPayment.
                Case "Accept Payment"
                    AcceptPayment.ShowDialog()

                Case "CASH REQUEST"
                    Dim request As New UIPettyCashRequest
                    showForm(request)

                Case "Email a client"
                    ' The two email entries use the same form and differ only in the constructor
                    ' argument: 1 for a client and 2 for an agent.
                    Dim clientMail As New FrmSendMails(1)
                    showForm(clientMail)

                Case "Email an agent"
                    Dim agentMail As New FrmSendMails(2)
                    showForm(agentMail)
                ' Turns the employee edit screen into a read-only lookup by hiding the command
                ' panel and making each TextBox directly inside pnlMain read-only. Only direct
                ' children are visited, so a TextBox nested in another container inside pnlMain
                ' keeps its editable state.
                Case "Employees"
                    Dim frm As New UIEmployeeNew
                    frm.pnlCommands.Visible = False
                    For Each ctl As Control In frm.pnlMain.Controls
                        If TypeOf ctl Is TextBox Then
                            Dim x1 As TextBox = ctl
                            x1.ReadOnly = True
                            ' A read-only TextBox takes the system control colour by default, so
                            ' the background is set back to white to keep it looking like a normal
                            ' field.
                            x1.BackColor = Color.White
                        End If
                    Next
                    ' The panel stays enabled so the read-only fields can still be focused,
                    ' selected and copied. Disabling the panel would grey out and lock every child
                    ' control.
                    frm.pnlMain.Enabled = True
                    ' The department and location buttons are hidden along with the command panel,
                    ' so the lookup offers no edit actions.
                    frm.btnDepartment.Visible = False
                    frm.btnLocation.Visible = False
                    frm.Text = "Find an Employee Detail"
                    frm.ShowDialog()
                    ' ShowDialog does not dispose the form when it closes, so it is disposed here
                    ' after the lookup ends.
                    frm.Dispose()
                Case "Customer"
                    ' Same lookup setup as Employees, applied to the client form. The country
                    ' combo is disabled separately because the TextBox loop does not touch combo
                    ' boxes.
                    Dim frm As New AddClients
                    frm.pnlCommands.Visible = False
                    For Each ctl As Control In frm.pnlMain.Controls
                        If TypeOf ctl Is TextBox Then
                            Dim x1 As TextBox = ctl
                            x1.ReadOnly = True
                            x1.BackColor = Color.White
                        End If
                    Next
                    frm.pnlMain.Enabled = True
                    frm.cboCountry.Enabled = False
                    frm.Text = "Find a client's details"
                    frm.ShowDialog()
                    frm.Dispose()
                Case "Customer List"
                    Dim clients As New UIClientList
                    showForm(clients)

                Case "Shipping Agent"


                    ' Same pattern, but the agent form's fields sit in pnAgents rather than
                    ' pnlMain, so that panel is scanned and kept enabled.
                    Dim frm As New AddAgent
                    frm.pnlCommands.Visible = False
                    For Each ctl As Control In frm.pnAgents.Controls
                        If TypeOf ctl Is TextBox Then
                            Dim x1 As TextBox = ctl
                            x1.ReadOnly = True
                            x1.BackColor = Color.White
                        End If
                    Next
                    frm.pnAgents.Enabled = True
                    frm.cboCountry.Enabled = False
                    frm.Text = "Find an agent's details"
                    frm.ShowDialog()
                    frm.Dispose()

                Case "Shipping Line"
                    ' Same lookup setup for shipping lines. Any change to the read-only rules has
                    ' to be repeated in all four blocks.
                    Dim frm As New AddShippingLine
                    frm.pnlCommands.Visible = False
                    For Each ctl As Control In frm.pnlMain.Controls
                        If TypeOf ctl Is TextBox Then
                            Dim x1 As TextBox = ctl
                            x1.ReadOnly = True
                            x1.BackColor = Color.White
                        End If
                    Next
                    frm.pnlMain.Enabled = True
                    frm.cboCountry.Enabled = False
                    frm.Text = "Find Shiping Line details"

                    frm.ShowDialog()
                    frm.Dispose()

            End Select
            Exit Sub
        Catch ex As Exception
            ' This also catches exceptions raised while a lookup form is being built or set up,
            ' before it is shown.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub mnuMailSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmMailSettings.ShowDialog()
    End Sub

    Private Sub mnuUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnUsers.Click
        Try
            ' Any exception from the user screen is shown to the user as a message.
            AddUser.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub mnuContainerTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnContainerTypes.Click
        AddContainertype.ShowDialog()
    End Sub

    Private Sub WarehouseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        addwarehouse.ShowDialog()
    End Sub

    ''' <summary>
    ''' Exceptions from the purge screen are shown as a message box and do not leave the click
    ''' handler.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            UIPurgeDatabase.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsAddBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnDisbursements1.Click
        ' Opens modeless with the main form as owner. The main form stays usable, and the owned
        ' window stays above it and closes with it.
        frmMasterExpenses.Show(Me)
    End Sub

    Private Sub BillListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Any exception raised while building or showing the list is swallowed without a
            ' message.
            Dim frm As New frmMasterExpenseList
            showForm(frm)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PayBillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmPayVendorExpense.ShowDialog()
    End Sub

    Private Sub tsmnuOtherExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnPettyCash.Click
        ' A new instance is created on every click and shown modeless with the main form as owner,
        ' so several can be open at once. A modeless form is disposed when it closes, so no
        ' Dispose call follows.
        Dim frm As New frmotherexpenses
        frm.Show(Me)
    End Sub

    Private Sub ClientRefundsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ClientRefunds.ShowDialog()
    End Sub

    Private Sub TransactionsTodayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Summary.ShowDialog()
    End Sub

    Private Sub CustomerStatementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' The wait cursor is set before the statement form is built, so it shows while the
            ' form loads. If an exception is thrown, the reset to Default is skipped and the empty
            ' catch shows nothing.
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New UINewClientStatement
            showForm(frm)
            Cursor.Current = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub

    Private Sub NotepadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Process.Start passes the bare name to the operating system to locate. Any failure,
            ' including a program that cannot be found, goes to the catch, which shows a fixed
            ' message without the exception text.
            System.Diagnostics.Process.Start("Notepad")
        Catch
            MessageBox.Show("Cannot Start Notepad On This Machine")
        End Try
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Same approach as Notepad, with its own fixed message on failure.
            System.Diagnostics.Process.Start("Calc")
        Catch
            MessageBox.Show("Cannot Start Calculator On This Machine")
        End Try
    End Sub

    Private Sub mnuCurrency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UIManageCurrency.ShowDialog()
    End Sub

    Private Sub mnuTaxes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnTaxes.Click
        AddTax.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem4_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub BrowserURLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UIWebsiteURL.ShowDialog()
    End Sub

    Private Sub NewDocumentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UIAdddocument.ShowDialog()
    End Sub

    Private Sub ViewDocumentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New frmDocumentManagement
            showForm(frm)
            Cursor.Current = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsBrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim frm As New UIBrowser
            showForm(frm)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub mnuOtherExpenselist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Same wait-cursor pattern as the statement screen: the cursor is reset only if
            ' showForm returns without throwing.
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New UIOtherExpensesList

            showForm(frm)
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsDepositList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnDepositList.Click
        Try
            ' The wait cursor covers construction of the deposit list. Errors are discarded
            ' without a message.
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New UIDepositList

            showForm(frm)
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SalesByClientToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnSalesbyClient.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New UIContainersByClient

            showForm(frm)
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

    Private Sub OpenInvoicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New UIOpenInvoices
            showForm(frm)
            Cursor.Current = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TotalTransactionSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New UIIncomeStatement
            showForm(frm)
            Cursor.Current = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsFreight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RecordFreightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Errors from this and the next two freight screens are discarded without a message,
            ' unlike the Explorer handler, which reports them.
            frmFreight.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FreightInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            frmFreightInvoice.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FreightPaymentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            frmAcceptFreight.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub mnuFreightInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' No Try here, so an exception from building or showing the list propagates out of the
        ' click handler.
        Dim invoice As New UIFreightInvoiceList
        showForm(invoice)
    End Sub

    Private Sub OverviewOfKeysToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Opens the help file named by the hpEpoHelp provider at its search page. The empty
            ' string supplies no search term, and any exception is ignored.
            Help.ShowHelp(Me, hpEpoHelp.HelpNamespace, HelpNavigator.Find, "")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ToolStripMenuItem5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Opens the same help file at its index instead of the search page.
            Help.ShowHelpIndex(Me, hpEpoHelp.HelpNamespace)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub mnuDepositSlips_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim deposits As New UIDepositSlip
        showForm(deposits)
    End Sub

    Private Sub PackageCollectionFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnPackageCollection.Click
        Dim packageCollection As New UIPackageItemCollection
        showForm(packageCollection)
    End Sub

    Private Sub tsPackageCollection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim packages As New UIGoodsReceipt
        ' Modal: the handler waits here until the goods receipt screen closes.
        packages.ShowDialog()

    End Sub

    Private Sub mnuSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' LoginAdmin is given the argument "Client" and shown modally. Any exception is
            ' ignored.
            Dim support As New LoginAdmin("Client")
            support.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub mnuContainerDisSum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIContainerExpenses
        showForm(frm)
    End Sub

    Private Sub mnuExpensesDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIContainerExpensesDetails
        showForm(frm)
    End Sub

    Private Sub mnuContainerInvoiceSum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIContainerInvoiceSummary
        showForm(frm)
    End Sub

    Private Sub mnuContainerDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmViewContainerDeposits
        ' Unlike the container reports around it, which go through showForm, this one opens as a
        ' modal dialog.
        frm.ShowDialog()
    End Sub

    Private Sub mnuForwarderExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIContainerDepositExpenses
        showForm(frm)
    End Sub

    Private Sub mnuExpensesPayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIExpensesManagement
        showForm(frm)
    End Sub

    Private Sub mnuTaxRevenueSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UITaxCalculations
        showForm(frm)
    End Sub

    Private Sub mnuNewEstimate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnEstimate.Click
        ' Unlike the Explorer bar's Customer Estimate entry, which reuses the default
        ' UINewEstimate instance, this builds and disposes a fresh form each time, so no state
        ' carries over between openings.
        Dim estimates As New UINewEstimate
        estimates.ShowDialog()
        estimates.Dispose()
    End Sub

    ''' <summary>
    ''' Handles two ribbon buttons, so the estimate list and the shipment quotation list open the
    ''' same screen.
    ''' </summary>
    Private Sub mnuEstimateList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnEstimateList.Click, krbtnShipmentQuotationList.Click
        Dim estimatelist As New UIEstimateList
        showForm(estimatelist)
    End Sub

    Private Sub mnuBillofLading_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnBillOfLadingVersion2.Click
        Dim bl As New UIBillofLading
        showForm(bl)


    End Sub

    Private Sub tsPackageCollected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmPackagesCollected
        frm.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem5_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnDeliveryNotes.Click
        Dim frm As New UIDeliveryNote
        showForm(frm)

    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIHouseIncomeExpenses
        showForm(frm)
    End Sub

    Private Sub tsMyBankBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnBankCashBalance.Click
        ' Called on the name rather than a new instance, and shown modally.
        addBankDeposit.ShowDialog()

    End Sub

    Private Sub tsDailySummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIDailySum
        showForm(frm)
    End Sub

    Private Sub tsPettyCashBk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnPettyCashBk.Click
        Dim frm As New UIPettyCashBook
        showForm(frm)
    End Sub

    Private Sub mnuDayBooks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim frm As New UIDayBook1
        showForm(frm)
    End Sub

    Private Sub mnuChargesDisbursements_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnCharges.Click
        UIAddcharges.ShowDialog()
    End Sub

    Private Sub mnuPettyCashExpDescription_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AddExpensesDescription.ShowDialog()
    End Sub

    Private Sub mnuFullLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New FullLoad
        showForm(frm)

    End Sub

    ''' <summary>
    ''' Does the same as mnuFullLoad above, and each handler builds its own FullLoad instance.
    ''' </summary>
    Private Sub tsmnuFullLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New FullLoad
        showForm(frm)

    End Sub

    Private Sub mnuDebtors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UISundryDebtors
        showForm(frm)
    End Sub

    Private Sub mnuCashFloat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Unlike most entries here, this opens modeless with the main form as owner, so the main
        ' form stays usable while it is open.
        UIDayStartAmount.Show(Me)
    End Sub

    Private Sub mnuImportTally_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnImportTally.Click
        Dim frm As New UIImportTally
        showForm(frm)
    End Sub

    Private Sub mnuEmployees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnEmployees.Click
        ' Opens the full employee screen through showForm, unlike the Explorer's Employees entry,
        ' which sets the same form up as a read-only lookup.
        Dim frm As New UIEmployeeNew
        showForm(frm)

    End Sub

    Private Sub mnuExpBreakdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIExpensesAnalysis
        showForm(frm)

    End Sub

    Private Sub mnuInternalDelNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIDeliveryOrderLetter
        showForm(frm)
    End Sub


    Private Sub mnuCashAccount_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UICashAccount
        showForm(frm)
    End Sub

    Private Sub mnuBankAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIBankAccount
        showForm(frm)

    End Sub

    Private Sub mnuAddBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnAddBank.Click
        Dim bnk As New AddBank
        ' Disposed once the dialog closes, following the same pattern as the password and company
        ' screens.
        bnk.ShowDialog()
        bnk.Dispose()
    End Sub

    Private Sub mnuAllowanceTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New AddAllowances
        ' Modal: the handler returns only after the allowances screen is closed.
        frm.ShowDialog()
    End Sub
End Class
