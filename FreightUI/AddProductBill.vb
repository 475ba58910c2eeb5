' A Windows Forms screen for entering vendor bills for charges, working out their tax, and listing
' unpaid bills in one currency. On load it fills the currency, bill, charge, transfer-from account
' and vendor lists. Picking a charge caches its debit account, tax table, inventory quantity and
' cost price in fields. Picking a transfer-from account caches the credit account and shows either
' the bank panel or the cash panel. The caption of btnAdd acts as the form's mode (Add, Save,
' Edit, Update) and sends a click to saveInfo or updateInfo, whose returned bills are shown
' through fillListview.
Imports LansaVex
Public Class AddProductBill
    ''' <summary>
    ''' Built once from myuserid when the form is created and attached to every bill that is saved
    ''' or updated.
    ''' </summary>
    Dim auser As New Lansavex.User(myuserid)
    ''' <summary>
    ''' Running sum of Billamount over the rows drawn by fillListview; it is reset at the start of
    ''' each fill.
    ''' </summary>
    Dim totalCharge As Decimal = 0
    ''' <summary>
    ''' Id of the row last clicked in lvResults; updateInfo and deleteInfo use it to pick the bill
    ''' they write.
    ''' </summary>
    Dim billId As Integer
    Dim shippingagentid As Integer
    ''' <summary>
    ''' Debit-side values, set by cboChargeDescription_SelectedIndexChanged from the selected charge
    ''' and read by saveInfo when it builds the charge and bill.
    ''' </summary>
    Dim DrAccoundID As Integer
    Dim DrAccountItemID As Integer
    Dim DrAccoundItemName As String
    Dim DrAccoundName As String
    Dim DrAccName As String
    Dim DrAccountType As String
    ''' <summary>
    ''' Credit-side values, set by cboCashTransfer_SelectedIndexChanged; they start at zero or
    ''' empty, so saveInfo passes those when no transfer-from account has been picked.
    ''' </summary>
    Dim CrAccountID As Integer = 0
    Dim CrAccountItemID As Integer = 0
    Dim CrAccountItemName As String = ""
    Dim CrAccountName As String = ""
    Dim CrAccName As String = ""
    Dim CrAccountType As String = ""
    Private taxable As Boolean
    ''' <summary>
    ''' Tax table of the selected charge; zero makes chkbxIncl_CheckedChanged hide the tax panel and
    ''' skip the tax calculation.
    ''' </summary>
    Private taxtableID As Short
    ''' <summary>
    ''' Set by chkbxIncl; decides whether saveInfo stores the typed amount or the tax-exclusive
    ''' expAmount.
    ''' </summary>
    Private Inclusive As Boolean = False
    ''' <summary>
    ''' Written by calc_tax and inc_calc_tax; saveInfo stores it as TaxPaid.
    ''' </summary>
    Private tottax As Decimal = 0
    Private expAmount As Decimal
    ''' <summary>
    ''' qty and cp hold the inventory quantity and cost price of the selected charge and go into the
    ''' inventory object that saveInfo puts inside the charge.
    ''' </summary>
    Private qty As Integer
    Private ChargeType As String
    Private cp As Decimal
    Dim checkBankID As Integer = 0
    ''' <summary>
    ''' Quantity of the clicked row before editing, passed to editbill together with the new
    ''' quantity.
    ''' </summary>
    Dim oldQty As Integer
    ''' <summary>
    ''' Currency filter for the bill list, the transfer-from accounts, the bank lists and the cash
    ''' balance; it is set on load and whenever cboCurrency changes.
    ''' </summary>
    Dim CurrencyId As Integer
    Private cb As New loadsticombos

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Opens the form already in Save mode with the invoice, date and vendor filled in, so the
    ''' first click on btnAdd goes straight to saveInfo.
    ''' </summary>
    Public Sub New(ByVal pinvoice As String, ByVal pInvoicedate As Date, ByVal pBOL As String, ByVal pVendortype As Char, ByVal pvendor As String)


        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        pnlMain.Enabled = True
        btnAdd.Text = "&Save"

        btnDelete.Enabled = False
        btnExit.Text = "&Cancel"

        txtInvoiceNumber.Text = pinvoice
        ' Only the date part is kept, matching how saveInfo and updateInfo store BillDate.
        dtpTransactionDate.Value = pInvoicedate.Date

        cboVendor.Text = pvendor

    End Sub
    ''' <summary>
    ''' Shows or clears an error icon on each of the four required fields; it does not stop
    ''' anything, so callers still check the fields themselves.
    ''' </summary>
    Private Sub myerrors()

        If cboChargeDescription.Text = "" Then
            ErrorProvider1.SetError(cboChargeDescription, "Please select a charge")
        Else
            ErrorProvider1.SetError(cboChargeDescription, "")
        End If

        If cboVendor.Text = "" Then
            ErrorProvider1.SetError(cboVendor, "Please select client")
        Else
            ErrorProvider1.SetError(cboVendor, "")
        End If


        If txtAmount.Text = "" Then
            ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            ErrorProvider1.SetError(txtAmount, "")
        End If

        If txtInvoiceNumber.Text = "" Then
            ErrorProvider1.SetError(txtInvoiceNumber, "Please enter Invoice Number")
        Else
            ErrorProvider1.SetError(txtInvoiceNumber, "")
        End If
    End Sub
    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub
    ''' <summary>
    ''' CurrencyId is taken from the default currency before loadBills and loadTransferFrom run,
    ''' because both filter by it.
    ''' </summary>
    Private Sub AddCharge_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadcurrencies()
        Dim curr As New Lansavex.currency
        Dim aclient As New Lansavex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New Lansavex.User(myuserid))
        curr = curr.selectcurrency
        CurrencyId = curr.currencyid
        cboCurrency.Text = curr.currencyname
        loadBills()
        loadchargedescription()
        loadTransferFrom()
        ' Any exception while loading vendors is dropped, so the form still opens.
        Try

            lblCurr1.Text = curr.currencyname

            loadagents()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reloads the credit-side account list for the current CurrencyId.
    ''' </summary>
    Private Sub loadTransferFrom()
        cb.loadTransferFromAccount(cboCashTransfer, CurrencyId)
    End Sub
    ''' <summary>
    ''' Uses its own loader; it runs again on every click or focus of the charge combo, after the
    ''' charge dialog closes, and in cleaner.
    ''' </summary>
    Private Sub loadchargedescription()
        Dim cb As New loadsticombos
        cb.loadBillCharges(cboChargeDescription)
    End Sub
    Private Sub loadagents()
        Dim cb As New loadsticombos
        cb.loadVendors(cboVendor)
    End Sub
    ''' <summary>
    ''' Checks the fields, builds a bill from the form and the cached debit and credit values,
    ''' writes it through addbill and shows the bills it returns.
    ''' </summary>
    Private Sub saveInfo()
        Try
            myerrors()
            ' The same four fields that myerrors marks; if any is empty the save stops with a
            ' status message.
            If cboChargeDescription.Text = "" Or cboVendor.Text = "" Or txtAmount.Text.Trim = "" Or txtInvoiceNumber.Text = "" Then
                lblSaveResults.Text = "Value is required"
                Exit Sub
            Else
                ' Reads the ids from the selected items, not from the typed text; any exception
                ' from here on is shown by the MsgBox in the Catch.
                Dim ashippingAgent As New Lansavex.shippingagent(CType(cboVendor.SelectedItem, Lansavex.shippingagent).shippingagentid)
                Dim abill As New Lansavex.bill
                ' The charge carries the debit account item, the debit account with its display
                ' name and type, and an inventory built from the cached cp and qty.
                Dim aCharge As New Lansavex.charge(CType(cboChargeDescription.SelectedItem, Lansavex.charge).chargeid, "", "", 0, 0, Nothing, 0, Nothing, Nothing, New Lansavex.accountItem(DrAccountItemID), New Lansavex.account(DrAccoundID, DrAccName, DrAccountType), "", "", New Lansavex.inventory(0, cp, qty, Nothing, Nothing, Nothing, "", 1))
                With abill
                    .shippingagent = ashippingAgent
                    .Billchargetype = aCharge


                    ' Exclusive: the typed amount is stored as is. Inclusive: the net amount from
                    ' inc_calc_tax is stored, so 115 typed with a 0.15 rate stores 100.00.
                    If Inclusive = False Then
                        .Billamount = CType(txtAmount.Text, Decimal)
                    Else

                        .Billamount = expAmount
                    End If
                    .BillPayByDate = dtpPayByDate.Value.Date
                    .user = auser
                    .BillInvoicenumber = txtInvoiceNumber.Text.Trim.ToUpper
                    .BillDate = dtpTransactionDate.Value.Date
                    .Account = New Lansavex.account(DrAccoundID)
                    .TaxPaid = tottax
                    .Billdescription = txtDescription.Text
                    ' A blank quantity is saved as 0, but a blank cost price fails the conversion
                    ' on the next line and ends in the Catch.
                    .BillQty = CType(IIf(txtQty.Text = "", 0, txtQty.Text), Integer)
                    .BillCostPrice = CType(txtCostPrice.Text, Decimal)


                End With
                Dim ss As ArrayList

                ' The tax table and the credit-side account go to addbill beside the bill; a
                ' non-empty result is treated as success.
                ss = abill.addbill(taxtableID, CrAccountID, CrAccountItemID, CrAccountName, CrAccountType)

                If ss.Count >= 1 Then
                    lblSaveResults.Text = "Save Successful"
                    fillListview(ss)

                    ' Exactly one returned bill switches the form to Edit mode for that bill.
                    If ss.Count = 1 Then
                        btnAdd.Text = "&Edit"
                        btnExit.Text = "&Cancel"
                    End If
                Else
                    lblSaveResults.Text = "Save unsuccessful"
                End If
                ' The worker timer clears the status text on its next tick and then stops, so the
                ' message shows for one interval.
                worker.Start()
                pnlMain.Enabled = False
                lvResults.Enabled = True

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Exclusive tax: for each entry of the tax table it adds amt times the rate, rounding the
    ''' running total to two decimals at each step. For amt 200 with rates 0.10 and 0.05, tottax
    ''' goes 20.00 then 30.00, and expAmount stays 200.
    ''' </summary>
    Private Sub calc_tax(ByVal amt As Decimal)
        Try
            tottax = 0
            Dim ataxTableEntry As New taxTableEntry
            ataxTableEntry.taxTable = New taxtable(taxtableID)
            Dim entries As ArrayList = ataxTableEntry.selecttaxTableEntry

            For Each ln As taxTableEntry In entries
                Dim acharg As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, New taxtable(CType(cboChargeDescription.SelectedItem, charge).taxTable.taxTableID))

                ' When the selected charge has no tax table id, each rate is set to zero on the
                ' entry object, so tottax comes out 0.
                If acharg.taxTable.taxTableID = 0 Then
                    ln.taxValue = 0
                End If
                tottax = Math.Round(tottax + (amt * ln.taxValue), 2)
            Next
            expAmount = amt
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Inclusive tax: it adds all the rates and divides them out. For amt 115 with a rate of 0.15,
    ''' expAmount = 115 / 1.15 = 100.00 and tottax = 15.00.
    ''' </summary>
    Private Sub inc_calc_tax(ByVal amt As Decimal)
        Try
            tottax = 0
            Dim taxvalue As Decimal = 0


            Dim ataxTableEntry As New taxTableEntry
            ataxTableEntry.taxTable = New taxtable(taxtableID)
            Dim entries As ArrayList = ataxTableEntry.selecttaxTableEntry

            For Each ln As taxTableEntry In entries

                Dim acharg As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, New taxtable(CType(cboChargeDescription.SelectedItem, charge).taxTable.taxTableID))

                If acharg.taxTable.taxTableID = 0 Then
                    ln.taxValue = 0
                End If
                taxvalue += ln.taxValue
            Next
            expAmount = Math.Round(amt / (1 + taxvalue), 2)
            ' Taking tax as the remainder makes expAmount plus tottax equal amt exactly, whatever
            ' the rounding above.
            tottax = amt - expAmount

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds lvResults from a list of bills. lvResults_Click reads the columns back by index (0
    ''' vendor, 1 charge, 2 amount, 3 invoice, 4 date, 5 bill id, 7 description, 9 qty, 10 cost
    ''' price), so the order of the Add calls must not change.
    ''' </summary>
    Private Sub fillListview(ByRef ar As ArrayList)
        totalCharge = 0


        Try

            Dim abill As New bill


            lvResults.Items.Clear()

            For Each ln As bill In ar
                Dim lvItem As New ListViewItem(ln.shippingagent.name)

                With lvItem.SubItems
                    ' Shown as "name  |  type"; lvResults_Click copies this text into
                    ' cboChargeDescription.
                    .Add(ln.Billchargetype.chargename + "  |  " + ln.Billchargetype.type)
                    .Add(ln.Billamount)
                    .Add(ln.BillInvoicenumber)
                    .Add(ln.BillDate)
                    .Add(ln.Billid)
                    .Add(ln.Billchargetype.chargeid)
                    .Add(ln.Billdescription)
                    .Add(ln.Billchargetype.ChargeType)
                    .Add(ln.BillQty)
                    .Add(ln.BillCostPrice)

                    totalCharge += ln.Billamount
                End With

                lvResults.Items.Add(lvItem)
            Next
            ' An exception part way through leaves the rows added so far and an unchanged total
            ' label.
            lblTotalCharges.Text = totalCharge
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Only the charge and the amount are required here. The charge is rebuilt from its id alone,
    ''' and no tax or credit account is passed, unlike in saveInfo.
    ''' </summary>
    Private Sub updateInfo()
        Try
            myerrors()
            If cboChargeDescription.Text = "" Or txtAmount.Text = "" Then
                lblSaveResults.Text = "Value is required"
                Exit Sub
            Else

                Dim ashippingAgent As New Lansavex.shippingagent(CType(cboVendor.SelectedItem, Lansavex.shippingagent).shippingagentid)
                Dim abill As New Lansavex.bill
                Dim aCharge As New Lansavex.charge(CType(cboChargeDescription.SelectedItem, Lansavex.charge).chargeid)
                With abill
                    .shippingagent = ashippingAgent
                    .Billchargetype = aCharge
                    .Billamount = CType(txtAmount.Text, Decimal)
                    .user = auser
                    .BillInvoicenumber = txtInvoiceNumber.Text.Trim.ToUpper
                    .BillDate = dtpTransactionDate.Value.Date
                    .Billid = billId
                    .BillCostPrice = CType(txtCostPrice.Text, Decimal)


                    .BillQty = CType(IIf(txtQty.Text = "", 0, txtQty.Text), Integer)


                End With
                ' editbill gets the quantity held before the edit; the new quantity travels in
                ' BillQty.
                Dim ss As ArrayList = abill.editbill(oldQty)

                If ss.Count >= 1 Then
                    lblSaveResults.Text = "Update Successful"
                    fillListview(ss)
                    If ss.Count = 1 Then
                        btnAdd.Text = "&Edit"
                        btnExit.Text = "&Cancel"
                    End If
                Else
                    lblSaveResults.Text = "Save unsuccessful"
                End If
                worker.Start()
                pnlMain.Enabled = False
                lvResults.Enabled = True

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' deletebill returning 1 counts as success. The list is cleared either way but reloaded only
    ''' on success, and the form goes back to Add mode in both cases.
    ''' </summary>
    Private Sub deleteInfo()
        Dim abill As New bill
        abill.Billid = billId


        Dim reslt As Integer


        reslt = abill.deletebill()
        lvResults.Items.Clear()

        If reslt = 1 Then
            lblSaveResults.Text = "Delete Successful"


            loadBills()

        End If
        lvResults.Enabled = True
        worker.Start()

        ' cleaner runs after the status label is set, so the result message is still shown until
        ' the timer ticks.
        cleaner()
        pnlMain.Enabled = False


        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False


    End Sub
    ''' <summary>
    ''' Clears the amount and invoice and reloads the charges; quantity, cost price, description and
    ''' vendor keep their values.
    ''' </summary>
    Private Sub cleaner()
        txtAmount.Text = ""

        cboChargeDescription.Items.Clear()
        loadchargedescription()
        txtInvoiceNumber.Text = ""
    End Sub
    Private Sub cleaner_add()
        txtAmount.Text = ""

        cboChargeDescription.Items.Clear()
        loadchargedescription()
        txtInvoiceNumber.Text = ""
    End Sub
    ''' <summary>
    ''' The cases compare the full caption, including the ampersand, so a renamed caption must
    ''' change here too. After Update or Save, loadBills replaces the list that the write has just
    ''' filled with the unpaid bills of the current currency.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"

                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtInvoiceNumber.Focus()

                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                cboChargeDescription.Enabled = True
                cboVendor.Enabled = True


            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtAmount.Focus()

                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Update"
                updateInfo()
                loadBills()

            Case "&Save"

                saveInfo()
                loadBills()



        End Select
    End Sub
    ''' <summary>
    ''' One-shot timer: it clears the status text and stops until the next write starts it again.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        worker.Stop()
    End Sub
    ''' <summary>
    ''' Only the caption "E&amp;xit" closes the form; any other caption acts as Cancel and returns
    ''' the form to Add mode.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click

        Select Case btnExit.Text

            Case "E&xit"
                Close()
            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False

        End Select
    End Sub

    ''' <summary>
    ''' Copies the selected row into the fields, locks the vendor and charge, and enables Delete.
    ''' With no row selected, Item(0) throws and the empty Catch leaves everything as it was.
    ''' </summary>
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click


        Try

            With lvResults.SelectedItems().Item(0)
                cboChargeDescription.Text = .SubItems().Item(1).Text
                cboVendor.Text = .Text
                ' The date text is converted back by implicit conversion from the column written
                ' by fillListview.
                dtpTransactionDate.Value = .SubItems.Item(4).Text
                billId = CType(.SubItems.Item(5).Text, Integer)
                txtInvoiceNumber.Text = .SubItems.Item(3).Text
                txtAmount.Text = CType(.SubItems.Item(2).Text, String)
                txtDescription.Text = .SubItems.Item(7).Text
                oldQty = CType(.SubItems.Item(9).Text, Integer)
                txtQty.Text = .SubItems.Item(9).Text
                txtCostPrice.Text = .SubItems.Item(10).Text

            End With
            cboVendor.Enabled = False
            btnDelete.Enabled = True
            cboChargeDescription.Enabled = False
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub

    ''' <summary>
    ''' A double-click skips Edit mode and goes straight to Update mode.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtAmount.Focus()

        btnExit.Text = "&Cancel"
        lvResults.Enabled = False
    End Sub


    Private Sub cboChargeDescription_Click(sender As Object, e As EventArgs) Handles cboChargeDescription.Click, cboChargeDescription.GotFocus
        loadchargedescription()
    End Sub

    ''' <summary>
    ''' A bill with only the currency set is used to fetch every unpaid bill in CurrencyId.
    ''' </summary>
    Private Sub loadBills()
        Dim ss As New bill(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Date.MinValue, "", Date.MinValue, 0, Nothing, 0, 0, New freightcurrency(CurrencyId))
        Dim ar As ArrayList = ss.selectAllUnpaidbills
        fillListview(ar)
    End Sub

    ''' <summary>
    ''' Caches the vendor id that btnBills_Click filters by.
    ''' </summary>
    Private Sub cboVendor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVendor.SelectedIndexChanged
        shippingagentid = CType(cboVendor.SelectedItem, Lansavex.shippingagent).shippingagentid
    End Sub

    Private Sub btnBills_Click(sender As Object, e As EventArgs) Handles btnBills.Click
        ' Lists the selected vendor's unpaid bills, but only while no amount has been typed.
        If txtAmount.TextLength = 0 Then

            Dim abill As New Lansavex.bill
            abill.shippingagent = New Lansavex.shippingagent(shippingagentid)
            Dim lb As ArrayList = abill.selectunpaidbills

            fillListview(lb)
        End If
    End Sub

    Private Sub chkbxIncl_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxIncl.CheckedChanged
        ' Without a tax table, zeros are shown and the panel is hidden, while Inclusive keeps its
        ' old value.
        If taxtableID > 0 Then

            If chkbxIncl.Checked = True Then
                Inclusive = True

            Else
                Inclusive = False
            End If
            ' The tax is worked out only once an amount is present; otherwise the labels show the
            ' values from the last calculation.
            If txtAmount.TextLength > 0 Then
                If Inclusive = True Then
                    inc_calc_tax(CType(txtAmount.Text, Decimal))
                Else
                    calc_tax(CType(txtAmount.Text, Decimal))
                End If

            End If

            pnlTax.Visible = True
            lblExpAmt.Text = expAmount
            lblTaxAmt.Text = tottax


        Else
            lblExpAmt.Text = 0
            lblTaxAmt.Text = 0
            pnlTax.Visible = False
        End If
    End Sub

    Private Sub txtAmount_TextChanged(sender As Object, e As EventArgs) Handles txtAmount.TextChanged

    End Sub

    ''' <summary>
    ''' Reloads the charges after the dialog closes, so any charge added there can be picked.
    ''' </summary>
    Private Sub btnCharges_Click(sender As Object, e As EventArgs) Handles btnCharges.Click
        UIAddcharges.ShowDialog()
        loadchargedescription()
    End Sub

    ''' <summary>
    ''' Caches the debit side from the selected charge. DrAccName is the item name when an account
    ''' item id is set, otherwise the account name.
    ''' </summary>
    Private Sub cboChargeDescription_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboChargeDescription.SelectedIndexChanged
        Try
            DrAccoundID = CType(cboChargeDescription.SelectedItem, charge).Account.accountId
            DrAccountItemID = CType(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemId

            DrAccoundName = CType(cboChargeDescription.SelectedItem, charge).Account.accountName
            DrAccoundItemName = CType(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemName
            lblUnitMeasure.Text = CType(cboChargeDescription.SelectedItem, charge).Unit

            DrAccountType = CType(cboChargeDescription.SelectedItem, charge).Account.accountType
            If DrAccountItemID > 0 Then
                DrAccName = DrAccoundItemName
            Else
                DrAccName = DrAccoundName
            End If
            taxtableID = CType(cboChargeDescription.SelectedItem, charge).taxTable.taxTableID
            qty = CType(cboChargeDescription.SelectedItem, charge).Inventory.Qty
            ChargeType = CType(cboChargeDescription.SelectedItem, charge).ChargeType
            cp = CType(cboChargeDescription.SelectedItem, charge).Inventory.CostPrice
            ' Product and Material charges show the quantity panel and lock the amount, which the
            ' qty and cost-price handlers then work out.
            If ChargeType = "Product" Or ChargeType = "Material" Then
                pnlQty.Visible = True
                txtAmount.Enabled = False
            Else
                txtAmount.Enabled = True
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Amount = quantity times cost price, with a blank counted as 0; for example 3 × 12.50 gives
    ''' 37.50. Text that is not a number throws, and the amount stays as it was.
    ''' </summary>
    Private Sub txtQty_TextChanged(sender As Object, e As EventArgs) Handles txtQty.TextChanged
        Try
            txtAmount.Text = CDec(IIf(txtQty.Text = "", 0, txtQty.Text)) * CDec(IIf(txtCostPrice.Text = "", 0, txtCostPrice.Text))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Caches the credit side from the chosen account item; both ids are reset first, so a failed
    ''' first cast leaves them at 0.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            CrAccountID = 0
            CrAccountItemID = 0
            CrAccountType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            CrAccountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            CrAccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName

            ' The display name is the item name when there is one, otherwise the account name; the
            ' checks below compare it without regard to case.
            If CrAccountItemName.Length > 0 Then
                CrAccName = CrAccountItemName
            Else
                CrAccName = CrAccountName
            End If


            Dim cb As New loadsticombos
            ' Checking accounts, and any account whose type contains "Bank", load the banks for
            ' this currency and account, and the first one becomes checkBankID. An empty bank list
            ' throws here, so btnAdd is not enabled.
            If CrAccName.ToUpper = "Checking Account".ToUpper Or CrAccountType.Contains("Bank") Then
                cb.loadCheckingbanks(cboCashBank, CurrencyId, CrAccountID, CrAccountItemID)

                checkBankID = (CType(cboCashBank.SelectedItem, bank)).bankid
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf CrAccName.ToUpper = "Savings Account".ToUpper Then
                cb.loadSavingsbanks(cboCashBank, CurrencyId)


                checkBankID = (CType(cboCashBank.SelectedItem, bank)).bankid
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False

            ElseIf CrAccName.ToLower = "Cash".ToLower Then
                cashBalance()

                pnlCashInHand.Visible = True
                pnlCheque.Visible = False
            Else

                ' Any other account clears and disables the bank list and resets checkBankID to 0.
                cboCashBank.DataSource = Nothing
                cboCashBank.Items.Clear()
                cboCashBank.Enabled = False

                checkBankID = 0
            End If
            ' Reached only when every step above succeeded.
            btnAdd.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the cash balance for the current CurrencyId in the cash panel.
    ''' </summary>
    Private Sub cashBalance()
        Dim acashOnHand As New accountItem
        acashOnHand = acashOnHand.selectcashbalance(CurrencyId)

        lblCashInHand.Text = acashOnHand.AccountItemBalance
    End Sub
    ''' <summary>
    ''' The pay-mode panel is visible only while direct purchase is chosen.
    ''' </summary>
    Private Sub rbDirectPurchase_CheckedChanged(sender As Object, e As EventArgs) Handles rbDirectPurchase.CheckedChanged
        If rbDirectPurchase.Checked Then
            pnlPaymode.Visible = True
        Else
            pnlPaymode.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same qty × cost formula as txtQty_TextChanged, so a change in either field updates the
    ''' amount.
    ''' </summary>
    Private Sub txtCostPrice_TextChanged(sender As Object, e As EventArgs) Handles txtCostPrice.TextChanged
        Try
            txtAmount.Text = CDec(IIf(txtQty.Text = "", 0, txtQty.Text)) * CDec(IIf(txtCostPrice.Text = "", 0, txtCostPrice.Text))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads the vendors after the dialog closes.
    ''' </summary>
    Private Sub btnAddVendor_Click(sender As Object, e As EventArgs) Handles btnAddVendor.Click
        AddAgent.ShowDialog()
        loadagents()
    End Sub

    ''' <summary>
    ''' A new currency reloads the transfer-from accounts and the bill list in that currency.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try

        Catch ex As Exception

        End Try
        CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid

        loadTransferFrom()
        loadBills()
    End Sub
End Class
