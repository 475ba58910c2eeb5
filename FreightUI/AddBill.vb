' Lets a user enter, edit and delete vendor bills, each tied to an expense charge, a vendor, a
' currency with its rate, and a liability account, and lists bills in an ObjectListView. Load
' fills the combos and sets a default currency; the charge, payables and currency selection
' handlers copy account, tax table and currency data into fields that saveInfo later packs into a
' bill for addbill. The caption of btnAdd acts as the form's mode (Add, Save, Edit, Update), and
' btnExit's caption decides between closing and resetting. Clicking a bill in the list loads it
' into the fields and sets billId, which updateInfo and deleteInfo then act on. The worker timer
' clears the status label shortly after each database action.
Imports BrightIdeasSoftware
Imports LansaVex

Public Class AddBill
    ''' <summary>
    ''' Built from the current user id with fixed permission flags; it is attached as the user of
    ''' every bill that saveInfo or updateInfo sends.
    ''' </summary>
    Dim auser As New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True _
                                  , False, False, False, False, False, False, False, False, False, False, False, False, False, False _
                                       , False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Private totalCharge As Decimal = 0
    ''' <summary>
    ''' Id of the bill last loaded from the list; updateInfo and deleteInfo act on it, so a bill
    ''' must be clicked in the list before either runs.
    ''' </summary>
    Private billId As Integer
    ''' <summary>
    ''' Set when a vendor is committed in either vendor combo; the vendor-filtered bill queries read
    ''' it, and it stays zero until a vendor is chosen.
    ''' </summary>
    Private shippingagentid As Integer = 0
    ''' <summary>
    ''' Debit side of the bill, copied from the selected charge's account item; saveInfo wraps these
    ''' into the charge's accountItem.
    ''' </summary>
    Private DrAccoundID, DrAccountItemID As Integer
    Private DrAccoundItemName, DrAccoundName, DrAccName As String
    Private DrAccountType As String
    Private cashAccID As Integer = 0
    Private cashAccItemID As Integer = 0
    ''' <summary>
    ''' Credit (liability) side, copied from the selected payables account; zero means none chosen,
    ''' and saveInfo refuses to save in that case.
    ''' </summary>
    Private CrAccountID As Integer = 0
    Private CrAccountItemID As Integer = 0
    Private CrAccountItemName As String = ""
    Private CrAccountName As String = ""
    Private CrAccName As String = ""
    Private CrAccountType As String = ""
    Private taxable As Boolean
    ''' <summary>
    ''' Tax table of the selected charge, passed to addbill.
    ''' </summary>
    Private taxtableID As Short
    Private Inclusive As Boolean = False
    Private tottax As Decimal = 0
    Private expAmount As Decimal
    Private qty As Integer
    Private ChargeType As String
    Private cp As Decimal
    Private checkBankID As Integer = 0
    Private oldQty As Integer
    ''' <summary>
    ''' Shared loader for the currency, payables and charge combos.
    ''' </summary>
    Private ld As New loadsticombos
    ''' <summary>
    ''' Starts from selectcurrency at load and is replaced on every currency selection; it filters
    ''' the payables accounts and the vendor bill queries.
    ''' </summary>
    Private CurrencyId As Integer
    Private CurrencySymbol As String
    Private vendorName As String = ""
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Opens straight in entry mode: the panel is enabled and the button reads Save, so the first
    ''' click runs saveInfo, with Cancel offered instead of Exit.
    ''' </summary>
    Public Sub New(ByVal pvendor As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        pnlMain.Enabled = True
        Me.btnAdd.Text = "&Save"
        Me.btnDelete.Enabled = False
        Me.btnExit.Text = "&Cancel"
        vendorName = pvendor
    End Sub
    ''' <summary>
    ''' Only marks empty required fields with the ErrorProvider and clears marks on filled ones;
    ''' saveInfo and updateInfo make their own decision to stop.
    ''' </summary>
    Private Sub myerrors()
        If cboChargeDescription.Text = "" Then
            Me.ErrorProvider1.SetError(cboChargeDescription, "Please select a charge")
        Else
            Me.ErrorProvider1.SetError(cboChargeDescription, "")
        End If
        If txtBillCurRate.Text = "" Then
            Me.ErrorProvider1.SetError(txtBillCurRate, "Please select a Rate")
        Else
            Me.ErrorProvider1.SetError(txtBillCurRate, "")
        End If
        If cboVendor.Text = "" Then
            Me.ErrorProvider1.SetError(cboVendor, "Please select client")
        Else
            Me.ErrorProvider1.SetError(cboVendor, "")
        End If
        If txtAmount.Text = "" Then
            Me.ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            Me.ErrorProvider1.SetError(txtAmount, "")
        End If
        If txtInvoiceNumber.Text = "" Then
            Me.ErrorProvider1.SetError(txtInvoiceNumber, "Please enter Invoice Number")
        Else
            Me.ErrorProvider1.SetError(txtInvoiceNumber, "")
        End If

    End Sub
    Private Sub loadcurrencies()
        ld.loadfreightcurrencies(cboCurrency)
    End Sub
    ''' <summary>
    ''' Currencies are loaded before cboCurrency.Text is set so the text can match an item, and
    ''' CurrencyId is set before loadAccountsPayable because that list is filtered by it.
    ''' </summary>
    Private Sub AddCharge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        loadcurrencies()
        Dim mycur As New currency(0, "")
        Dim myclient As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True _
                                  , False, False, False, False, False, False, False, False, False, False, False, False, False, False _
                                       , False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Nothing, 0)
        mycur = mycur.selectcurrency()
        CurrencyId = mycur.currencyid
        cboCurrency.Text = mycur.currencyname
        ' The default pay-by date is 30 days after the transaction date.
        dtpPayByDate.Value = dtpTransactionDate.Value.AddDays(30)
        loadchargedescription()
        loadAccountsPayable()
        ' Failures while loading vendors or presetting the vendor are swallowed, so the form still
        ' opens.
        Try
            mycur = mycur.selectcurrency
            lblCurr1.Text = mycur.currencyname
            loadagents()
            If Not vendorName Is "" Then
                cboVendor.Text = vendorName
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Payables accounts are listed per CurrencyId, so this runs again whenever the currency
    ''' changes.
    ''' </summary>
    Private Sub loadAccountsPayable()
        ld.loadAccountsPayable(cboAccountsPayable, CurrencyId)
    End Sub
    Private Sub loadchargedescription()
        ld.loadExpenseOnlyCharges(cboChargeDescription)
    End Sub
    Private Sub loadshippinglines()
        Dim ld As New loadsticombos
        ld.myshippinglines(cboVendor, ModMain.myuserid)
    End Sub
    ''' <summary>
    ''' Both vendor combos get the same agents: cboVendor for entry, cboVendorList for filtering the
    ''' bill list.
    ''' </summary>
    Private Sub loadagents()
        Dim lds As New loadsticombos
        lds.loadagents(cboVendor)
        lds.loadagents(cboVendorList)
    End Sub
    ''' <summary>
    ''' Validates, builds a bill from the form and calls addbill; the returned list fills lvBills.
    ''' One returned bill puts the form in Edit mode, more than one puts it back in Add mode, and
    ''' Nothing reports failure. In each case that reaches the end, the panel is locked and the
    ''' status timer starts.
    ''' </summary>
    Private Sub saveInfo()
        If CrAccountID = 0 Then
            MsgBox("Select Liability Account", MsgBoxStyle.Information, "Liability Account")
            Exit Sub
        End If
        Try
            myerrors()
            ' Any one empty field stops the save; the liability account was already checked above.
            If cboChargeDescription.Text = "" Or cboVendor.Text = "" Or txtAmount.Text.Trim = "" Or
                txtInvoiceNumber.Text = "" Or txtBillCurRate.Text = "" Then
                lblSaveResults.Text = "Value is required"
                Exit Sub
            End If
            ' If the vendor text matches no list item, SelectedItem is Nothing and reading
            ' shippingagentid throws; the exception is caught below and shown in a message box.
            Dim myShippingAgent As New shippingagent(CType(cboVendor.SelectedItem, shippingagent).shippingagentid, "", "", "", "", "", "", "", "")
            Dim mybill As New bill(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, 0)
            ' Only the charge id and the debit account item matter here; the other constructor
            ' arguments are placeholders.
            Dim mycharges As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0.0, Nothing, 0.0, Nothing, Nothing, New accountItem(DrAccountItemID, DrAccName, DrAccountType, 0, New account(DrAccoundID, DrAccName, "", 0, Nothing, Nothing, "", "", 0.0, 0.0, Nothing, "", "", ""), ""), Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)

            ' The rate comes from txtBillCurRate, which the currency selection fills and the user
            ' may overwrite.
            mybill.Currency = New freightcurrency(CurrencyId, "", txtBillCurRate.Text, "", Nothing, Nothing, "", "")
            mybill.shippingagent = myShippingAgent
            mybill.Billchargetype = mycharges
            mybill.BillPayByDate = dtpPayByDate.Value.Date
            mybill.Billamount = txtAmount.Text.Trim
            mybill.user = auser
            ' Invoice numbers are stored trimmed and upper-cased.
            mybill.BillInvoicenumber = txtInvoiceNumber.Text.Trim.ToUpper
            mybill.BillDate = dtpTransactionDate.Value.Date
            mybill.Billdescription = txtChargeDescription.Text
            ' The tax table and the credit account are passed here; the debit account travels
            ' inside Billchargetype.
            Dim myresults As ArrayList = mybill.addbill(taxtableID, CrAccountID, CrAccountItemID, CrAccName, CrAccountType)
            If myresults IsNot Nothing Then
                lblSaveResults.Text = "Save Successful"
                fillList(myresults)
                ' A single result means only the new bill came back, so the form offers to edit
                ' it.
                If myresults.Count = 1 Then
                    Me.btnAdd.Text = "&Edit"
                    Me.btnExit.Text = "&Cancel"
                Else
                    lvBills.Enabled = True
                    Me.btnAdd.Text = "&Add"
                End If
            Else
                lblSaveResults.Text = "Save unsuccessful"
            End If
            worker.Start()
            pnlMain.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sends only the amount, invoice number, date, description and billId to editbill; vendor,
    ''' charge, currency and account are not part of an update.
    ''' </summary>
    Private Sub updateInfo()

        Try
            myerrors()
            ' Fewer fields are required here than in saveInfo: only the charge and the amount.
            If cboChargeDescription.Text = "" Or txtAmount.Text = "" Then
                lblSaveResults.Text = "Value is required"
                Exit Sub
            End If

            Dim mybill As New bill(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, 0)

            mybill.Billamount = txtAmount.Text.Trim
            mybill.user = auser
            mybill.BillInvoicenumber = txtInvoiceNumber.Text.Trim.ToUpper
            mybill.BillDate = dtpTransactionDate.Value.Date

            mybill.Billdescription = txtChargeDescription.Text
            mybill.Billid = billId
            Dim myresults As ArrayList = mybill.editbill()

            ' One or more returned bills counts as success, and they replace the list contents.
            If myresults.Count >= 1 Then
                lblSaveResults.Text = "Update Successful"
                fillList(myresults)
                If myresults.Count = 1 Then

                    Me.btnAdd.Text = "&Edit"
                    Me.btnExit.Text = "&Cancel"
                End If
            Else
                lblSaveResults.Text = "Save unsuccessful"
            End If
            worker.Start()
            pnlMain.Enabled = False
            lvBills.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Deletes the bill with the current billId; a return value of 1 counts as success and writes
    ''' an audit log entry. The form is reset to idle whatever the result.
    ''' </summary>
    Private Sub deleteInfo()
        Dim mybill As New bill(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, 0)
        mybill.Billid = billId
        Dim ret As Integer
        ret = mybill.deletebill()
        If ret = 1 Then
            lblSaveResults.Text = "Delete Successful"
            With ModMain.log
                .Createdby = ModMain.myUserName
                ' The log text reads the invoice number and vendor text before cleaner clears them
                ' below, so the log must stay ahead of the reset.
                .Activity = ModMain.myUserName & " " & "VENDOR BILL DELETE" & " " & "ID:" & Me.txtInvoiceNumber.Text & "FOR" & " " & Me.cboVendor.Text
                .ActivityCategory = "BILLDELETE"
                .CreatorId = ModMain.myuserid
                .HostDescription = ModMain.GetIp()
                .Log()
            End With
        End If

        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        Me.btnAdd.Text = "&Add"
        Me.btnExit.Text = "E&xit"
        Me.btnDelete.Enabled = False

    End Sub
    ''' <summary>
    ''' Clears the entry fields and reloads the charge and vendor lists; dates, currency and
    ''' payables account are left as they are.
    ''' </summary>
    Private Sub cleaner()
        txtAmount.Text = ""
        cboChargeDescription.Items.Clear()
        loadchargedescription()
        txtInvoiceNumber.Text = ""
        txtChargeDescription.Text = ""
        loadagents()
    End Sub
    ''' <summary>
    ''' Same reset as cleaner, but keeps the description and does not reload the vendors.
    ''' </summary>
    Private Sub cleaner_add()

        txtAmount.Text = ""
        cboChargeDescription.Items.Clear()
        loadchargedescription()

        txtInvoiceNumber.Text = ""

    End Sub
    ''' <summary>
    ''' The caption is compared including its ampersand, so any caption set elsewhere must match
    ''' these strings exactly or the click does nothing.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                Me.btnAdd.Text = "&Save"
                Me.txtInvoiceNumber.Focus()
                Me.btnExit.Text = "&Cancel"
                Me.cboChargeDescription.Enabled = True
                Me.cboVendor.Enabled = True
            Case "&Edit"
                pnlMain.Enabled = True
                Me.btnAdd.Text = "&Update"
                Me.txtAmount.Focus()
                Me.btnExit.Text = "&Cancel"
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
    End Sub
    ''' <summary>
    ''' One-shot timer: it stops itself after clearing the label, so each status message shows for
    ''' one interval.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As System.Object, e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        worker.Stop()
    End Sub
    ''' <summary>
    ''' Only the exact E&amp;xit caption closes the form; any other caption, such as Cancel, resets
    ''' the form to idle Add mode.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleaner()

                pnlMain.Enabled = False
                Me.btnAdd.Text = "&Add"

                Me.btnExit.Text = "E&xit"
                Me.btnDelete.Enabled = False
        End Select

    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The delete runs only after the user confirms with Yes.
        Dim delete As MsgBoxResult = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")

        If delete = MsgBoxResult.Yes Then
            deleteInfo()

        End If

    End Sub

    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pnlMain.Enabled = True
        Me.btnAdd.Text = "&Update"
        Me.txtAmount.Focus()
        Me.btnExit.Text = "&Cancel"
    End Sub

    Private Sub cboChargeDescription_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboChargeDescription.SelectionChangeCommitted

    End Sub

    Private Sub cboVendor_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboVendor.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Shows unpaid bills for the current vendor id and currency; errors leave the list unchanged.
    ''' </summary>
    Private Sub fillList()
        Try
            Dim frtcurr As New freightcurrency(CurrencyId, "", 0, "", Nothing, Nothing, "", "")
            Dim mybill As New bill(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, frtcurr, Nothing, 0)
            mybill.shippingagent = New shippingagent(shippingagentid, "", "", "", "", "", "", "", "")
            Dim myresults As ArrayList = mybill.selectunpaidbills()

            lvBills.SetObjects(myresults)
            If txtAmount.TextLength = 0 Then

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Replaces the list with the given bills; errors are ignored.
    ''' </summary>
    Private Sub fillList(ByVal ry As ArrayList)
        Try

            lvBills.SetObjects(ry)


        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnBills_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' The charge list is reloaded after the dialog closes so a newly added charge can be picked.
    ''' </summary>
    Private Sub btnAddExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddExpenses.Click
        Dim dd As New UIAddcharges
        dd.ShowDialog()
        loadchargedescription()
    End Sub
    ''' <summary>
    ''' Vendors are reloaded after the agent dialog closes so a new agent appears in both combos.
    ''' </summary>
    Private Sub btnAgents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgents.Click
        AddAgent.ShowDialog()
        loadagents()
    End Sub
    ''' <summary>
    ''' Copies the debit account from the selected charge. The display name is the item name when
    ''' the item id is positive, else the account name: item id 5 uses AccountItemName, item id 0
    ''' uses accountName. Any exception, such as a charge without an account item or tax table, is
    ''' swallowed and keeps the earlier values.
    ''' </summary>
    Private Sub cboChargeDescription_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboChargeDescription.SelectedIndexChanged
        Try
            DrAccoundID = CType(cboChargeDescription.SelectedItem, charge).accountItem.Account.accountId
            DrAccountItemID = CType(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemId
            DrAccoundName = CType(cboChargeDescription.SelectedItem, charge).accountItem.Account.accountName
            DrAccoundItemName = CType(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemName
            DrAccountType = CType(cboChargeDescription.SelectedItem, charge).accountItem.Account.accountType
            DrAccountType = CType(cboChargeDescription.SelectedItem, charge).Account.accountType
            If DrAccountItemID > 0 Then
                DrAccName = DrAccoundItemName
            Else
                DrAccName = DrAccoundName
            End If
            taxtableID = CType(cboChargeDescription.SelectedItem, charge).taxTable.taxTableID

            ' The amount can be typed only once a charge has been picked.
            txtAmount.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies the credit account from the selected payables item, using the same item-or-account
    ''' naming rule as the charge handler; saveInfo needs CrAccountID set here.
    ''' </summary>
    Private Sub cboAccountsPayable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAccountsPayable.SelectedIndexChanged
        Try
            CrAccountID = CType(cboAccountsPayable.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(cboAccountsPayable.SelectedItem, accountItem).AccountItemId
            CrAccountName = CType(cboAccountsPayable.SelectedItem, accountItem).Account.accountName
            CrAccountItemName = CType(cboAccountsPayable.SelectedItem, accountItem).AccountItemName
            CrAccountType = CType(cboAccountsPayable.SelectedItem, accountItem).Account.accountType

            If CrAccountItemID > 0 Then
                CrAccName = CrAccountItemName
            Else
                CrAccName = CrAccountName
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Switching currency updates the id, the symbol label and the default rate, then reloads
    ''' payables accounts for that currency.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectedIndexChanged

        CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
        CurrencySymbol = CType(cboCurrency.SelectedItem, freightcurrency).currencysymbol
        txtBillCurRate.Text = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
        lblCurr1.Text = CurrencySymbol
        loadAccountsPayable()
    End Sub
    ''' <summary>
    ''' Keeps the pay-by date 30 days after the transaction date, replacing any pay-by date picked
    ''' by hand.
    ''' </summary>
    Private Sub dtpTransactionDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpTransactionDate.ValueChanged
        dtpPayByDate.Value = dtpTransactionDate.Value.AddDays(30)
    End Sub

    ''' <summary>
    ''' Adds each group's bill total to its header. A group headed X with bills of 100 and 250.5
    ''' gets the header "(Total Bill=X 350.50 ", using the culture's N format with two decimals.
    ''' </summary>
    Private Sub lvBills_AboutToCreateGroups(sender As System.Object, e As BrightIdeasSoftware.CreateGroupsEventArgs) Handles lvBills.AboutToCreateGroups
        Dim total As Decimal = 0
        Dim curr As String = ""

        Dim billNo As ArrayList = New ArrayList
        For Each group As OLVGroup In e.Groups

            total = 0
            For Each lvi As OLVListItem In group.Items
                Dim bl As bill = lvi.RowObject

                total += bl.Billamount : curr = bl.Currency.currencysymbol
            Next
            group.Header = String.Format("(Total Bill={0} {1:N} ", group.Header, total)

        Next
    End Sub
    Private Sub lvBills_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lvBills.SelectedIndexChanged

    End Sub

    Private Sub cboVendorList_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboVendorList.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Shows paid and unpaid bills for the chosen vendor in the current currency and also sets
    ''' shippingagentid for later queries.
    ''' </summary>
    Private Sub cboVendorList_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboVendorList.SelectionChangeCommitted
        Dim mybill As New bill(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, 0)
        shippingagentid = CType(cboVendorList.SelectedItem, shippingagent).shippingagentid
        mybill.shippingagent = New shippingagent(shippingagentid, "", "", "", "", "", "", "", "")
        Dim myresults As ArrayList = mybill.selectpaidunpaidbills1(CurrencyId)
        lvBills.SetObjects(myresults)
    End Sub
    Private Sub cboVendor_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboVendor.SelectionChangeCommitted
        shippingagentid = CType(cboVendor.SelectedItem, shippingagent).shippingagentid
    End Sub

    ''' <summary>
    ''' Lists unpaid bills for all vendors; no vendor or currency filter is set on the bill.
    ''' </summary>
    Private Sub lnkAllConsignees_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAllConsignees.LinkClicked
        Dim mybill As New bill(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, 0)
        Dim myresults As ArrayList = mybill.selectAllUnpaidbills()
        lvBills.SetObjects(myresults)

    End Sub

    ''' <summary>
    ''' Opens the pay dialog for the vendor of the bill last clicked in the list; before any click
    ''' vendrName has not been set.
    ''' </summary>
    Private Sub PayBillToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PayBillToolStripMenuItem.Click
        Dim shpag As New shippingagent(vendorId, vendrName, "", "", "", "", "", "", "")
        Dim uibills As New UIPayBills(vendrName)
        uibills.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reuses the delete button only while it is enabled, so the same user-group rule applies.
    ''' </summary>
    Private Sub DeleteBillToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteBillToolStripMenuItem.Click
        If Me.btnDelete.Enabled Then
            btnDelete_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Vendor of the bill last loaded by GetLvInvoiceObjects; PayBillToolStripMenuItem_Click reads
    ''' them.
    ''' </summary>
    Private vendorId As Integer
    Private vendrName As String


    ''' <summary>
    ''' The awaited delay hands control back to the message loop; the rest resumes on the UI thread
    ''' through the Windows Forms synchronization context, so touching controls afterwards is
    ''' allowed. With several rows selected, the fields end up holding the last bill.
    ''' </summary>
    Private Async Function GetLvInvoiceObjects() As Task(Of String)
        Await System.Threading.Tasks.Task.Delay(10)
        For Each lvi As bill In lvBills.SelectedObjects
            Dim myc As bill = lvi
            Me.cboChargeDescription.Text = myc.BillCombo
            Me.cboVendor.Text = myc.shippingagent.name
            ' The transaction date is set before the pay-by date because its change handler
            ' overwrites the pay-by date; this order keeps the stored pay-by date.
            Me.dtpTransactionDate.Value = myc.BillDate
            Me.dtpPayByDate.Value = myc.BillPayByDate
            Me.txtChargeDescription.Text = myc.Billdescription
            Me.billId = myc.Billid
            Me.txtInvoiceNumber.Text = myc.BillInvoicenumber
            Me.txtAmount.Text = myc.Billamount
            vendorId = myc.shippingagent.shippingagentid
            vendrName = myc.shippingagent.name
            Me.cboAccountsPayable.Text = myc.BillAccountItem.AccountCombo
            ' The currency is picked by matching its symbol against the combo text.
            Me.cboCurrency.Text = myc.Currency.currencysymbol
            myc = Nothing
            ' Only the Accounting, Boss and Accounts user groups may delete.
            If ModMain.UserGroup = "Accounting" Or ModMain.UserGroup = "Boss" Or ModMain.UserGroup = "Accounts" Then
                Me.btnDelete.Enabled = True
            Else
                Me.btnDelete.Enabled = False
            End If
            Me.btnAdd.Text = "&Edit"
            Me.btnExit.Text = "&Cancel"

            ' Charge, amount and vendor are locked while a loaded bill is shown.
            Me.cboChargeDescription.Enabled = False
            Me.txtAmount.Enabled = False
            Me.cboVendor.Enabled = False
        Next

        Return "OK"

    End Function
    ''' <summary>
    ''' Loads the selected bill much like GetLvInvoiceObjects, but leaves the pay-by date, vendor id
    ''' and vendor name alone, and returns "Error" instead of throwing.
    ''' </summary>
    Private Async Function GetLvNewBLObjects() As Task(Of String)
        Await System.Threading.Tasks.Task.Delay(10)
        Try
            For Each lvi As bill In lvBills.SelectedObjects
                Dim myc As bill = lvi
                Me.cboChargeDescription.Text = myc.Billdescription
                Me.cboVendor.Text = myc.shippingagent.name
                Me.dtpTransactionDate.Value = myc.BillDate
                Me.billId = myc.Billid
                Me.txtInvoiceNumber.Text = myc.BillInvoicenumber
                Me.txtAmount.Text = myc.Billamount
                Me.cboCurrency.Text = myc.Currency.currencysymbol
                Me.cboChargeDescription.Text = myc.Billchargetype.chargecombo
                Me.txtChargeDescription.Text = myc.Billdescription
                Me.cboAccountsPayable.Text = myc.BillAccountItem.AccountCombo
                myc = Nothing
                If ModMain.UserGroup = "Accounting" Or ModMain.UserGroup = "Boss" Or ModMain.UserGroup = "Accounts" Then
                    Me.btnDelete.Enabled = True
                Else
                    Me.btnDelete.Enabled = False
                End If
                Me.btnAdd.Text = "&Edit"
                Me.btnExit.Text = "&Cancel"

                Me.cboChargeDescription.Enabled = False
                Me.txtAmount.Enabled = False
                Me.cboVendor.Enabled = False
            Next
            Return "OK"
        Catch ex As Exception
            Return "Error"
        End Try


    End Function
    ''' <summary>
    ''' Async Sub is how an event handler can await; the list click loads the selected bill into the
    ''' form.
    ''' </summary>
    Private Async Sub lvBills_Click(sender As Object, e As EventArgs) Handles lvBills.Click
        Await GetLvInvoiceObjects()

    End Sub


End Class
