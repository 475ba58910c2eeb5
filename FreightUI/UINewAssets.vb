' Runs a Windows form that adds, edits, marks discarded and deletes fixed asset records. The
' caption of btnAdd acts as the form's state: Add, then Save, calls saveInfo, and Edit, then
' Update, calls updateInfo. Both methods build a fixedasset from the controls and from ids that
' the combo selection handlers cache in fields. The account lists come from loadsticombos,
' filtered by CurrencyId, so loadcurrencies must set that id before loadcombos runs. Each outcome
' is reported through lblSaveResults, and most paths then call worker.Start.
Imports LansaVex

Public Class UINewAssets
    ''' <summary>
    ''' User built from myuserid with a fixed set of flags. Every asset saved or updated from this
    ''' form is stamped with it.
    ''' </summary>
    Dim auser As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Zero means no asset is loaded; the Load handler relies on this. The value is set by the
    ''' editing constructors and by saveInfo from the id that AddFixedAsset returns. updateInfo and
    ''' deleteInfo then read it.
    ''' </summary>
    Dim assetID As Integer = 0
    ''' <summary>
    ''' Ids of the paying account chosen in cboCashTransfer_SelectedIndexChanged. If that
    ''' handler throws, the catch leaves both ids at 0.
    ''' </summary>
    Private CrAccID As Integer = 0
    Private CrAccItemID As Integer = 0
    ''' <summary>
    ''' Set only when the paying account is treated as a bank account, and reset to 0 otherwise. It
    ''' always goes into nas.Bank, even when the bank panel is hidden.
    ''' </summary>
    Private bankid As Integer = 0
    ''' <summary>
    ''' Names cached from the paying account. cboCashTransfer_SelectedIndexChanged matches them to
    ''' decide whether the bank panel or the charges panel is shown.
    ''' </summary>
    Dim AccountName As String = ""
    Private accountItemName As String = ""
    ''' <summary>
    ''' Single loader shared by every combo refresh on this form.
    ''' </summary>
    Dim lb As New loadsticombos
    ''' <summary>
    ''' DeptID, ChargeID, locID and EmpID are cached by the selection handlers. cleaner resets them,
    ''' and an unpicked value is sent to the store as 0.
    ''' </summary>
    Private DeptID As Integer = 0
    Private ChargeID As Integer = 0
    Private locID As Integer = 0
    Private EmpID As Integer = 0
    ''' <summary>
    ''' Set to the default currency by loadcurrencies and afterwards by
    ''' cboCurrency_SelectedIndexChanged. It filters the account lists and is saved with the asset.
    ''' </summary>
    Private CurrencyId As Integer

    ''' <summary>
    ''' Add mode: combos are not loaded here, because Load sees assetID = 0 and loads them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Holds the asset read back from the store after a successful save.
    ''' </summary>
    Dim fxdAsst As LansaVex.fixedasset
    ''' <summary>
    ''' Set only by the fixedasset constructor. While it is True, picking a paying account zeroes
    ''' the credit ids, so EditFixedAsset receives 0 for both.
    ''' </summary>
    Dim Editing As Boolean = False

    ''' <summary>
    ''' Lists must be loaded before SelectFixedAsset sets combo texts, so those texts can match list
    ''' items. Editing is set first so that selections raised during filling clear the credit ids.
    ''' </summary>
    Public Sub New(ByVal fas As LansaVex.fixedasset)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        loadcurrencies()
        loadcombos()
        Editing = True
        'Add any initialization after the InitializeComponent() call.
        SelectFixedAsset(fas)
    End Sub
    ''' <summary>
    ''' Fills the controls from an asset. Every nested object it reads (type, accounts, branch,
    ''' dept, vendor, PaidFrom and so on) must be non-null. When a text matches a loaded item the
    ''' combo selects it, and its SelectedIndexChanged handler refreshes the cached ids.
    ''' </summary>
    Private Sub SelectFixedAsset(fas As fixedasset)
        assetID = fas.assetID
        txtDescription.Text = fas.Description
        txtSerialNo.Text = fas.SerialNo
        cboAccumDepreciationAccount.Text = fas.AccumDepaccountItem.AccountCombo
        txtAssetCode.Text = fas.AssetCode
        cboFixedAssetType.Text = fas.AssetType.Name
        cboEmployee.Text = fas.AllottedTo.CompleteName
        cboBranch.Text = fas.Branch.name
        cboAssetAccount.Text = fas.CostAccountItem.AccountCombo
        ' .Date drops the time part, so the picker shows midnight of the acquisition day.
        dtpDateAcquired.Value = fas.dateAcquired.Date
        cboDepartment.Text = fas.Dept.name
        cboDeprExpensesAccount.Text = fas.ExpenseAccountitem.AccountCombo
        cboCashTransfer.Text = fas.PaidFrom.AccountCombo
        txtNotes.Text = fas.Notes
        txtAmt.Text = fas.originalValue
        txtRegNo.Text = fas.RegistrationNo
        cboVendor.Text = fas.Vendor.name
        cboSaleAccount.Text = fas.SaleAccountItem.AccountCombo
        ' The Discarded flag controls both the checkbox and the visible label. updateInfo reads
        ' the checkbox back.
        If fas.Discarded = True Then
            chkxDiscarded.Checked = True
            lblDiscarded.Visible = True
        Else
            chkxDiscarded.Checked = False
            lblDiscarded.Visible = False
        End If

        ' These captions switch btnAdd_Click into its Edit branch and make btnExit reset the form
        ' instead of closing it.
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub
    ''' <summary>
    ''' Editing constructor built from loose values. Unlike the fixedasset constructor, it leaves
    ''' Editing False, so a paying account selected later keeps its credit ids for the update.
    ''' </summary>
    Public Sub New(ByVal vassetID As Integer,
                   ByVal vdescription As String, ByVal vserialNo As String,
                   ByVal vdateAcquired As Date, ByVal voriginalValue As Decimal,
                   ByVal vaccumulatedDepreciation As Decimal, ByVal vusefulLife As Integer, ByVal vsalvageValue As Decimal,
                   ByVal vdepreciationValue As Decimal, ByVal vdepartmentID As String, ByVal vdepartmentName As String,
                   ByVal vbranchID As Integer, ByVal vbranchName As String, ByVal vallottedToName As String, ByVal vassetCode As String,
                   ByVal vregistrationNo As String, ByVal vnotes As String, ByVal vassetTypeID As Integer, ByVal vassetTypeName As String,
                   ByVal vvendorName As String, ByVal vnetBookValue As Decimal, ByVal vaccumDepreciationValue As Decimal,
                   ByVal vsaleAccountName As String, ByVal vexpenseAccountName As String, ByVal vcostAccountName As String,
                   ByVal vcostAccountitemName As String, ByVal vaccumDepaccountName As String,
                   ByVal vaccumDepaccountitemName As String)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Currency must be resolved before loadcombos, which filters by CurrencyId.
        loadcurrencies()
        loadcombos()

        assetID = vassetID
        txtDescription.Text = vdescription
        txtSerialNo.Text = vserialNo
        cboAccumDepreciationAccount.Text = vaccumDepaccountName
        txtAssetCode.Text = vassetCode
        cboFixedAssetType.Text = vassetTypeName
        cboEmployee.Text = vallottedToName
        cboBranch.Text = vbranchName
        ' The asset account combo is matched by the account item name, while the other account
        ' combos are matched by account names.
        cboAssetAccount.Text = vcostAccountitemName
        dtpDateAcquired.Value = vdateAcquired.Date
        cboDepartment.Text = vdepartmentName
        cboDeprExpensesAccount.Text = vexpenseAccountName
        txtNotes.Text = vnotes
        txtAmt.Text = voriginalValue
        txtRegNo.Text = vregistrationNo
        cboVendor.Text = vvendorName
        cboSaleAccount.Text = vsaleAccountName

        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub
    ''' <summary>
    ''' Validates the inputs, builds a new fixedasset and posts it with the paying account and bill
    ''' item. On success it reloads the saved record into the form in Edit state. Any exception,
    ''' including a cast of a typed combo text that has no selected item, is reported by the catch.
    ''' </summary>
    Private Sub saveInfo()
        Try
            If cboFixedAssetType.Text = "" Or txtAmt.Text = "" Or txtDescription.Text = "" Or cboVendor.Text = "" Or cboAssetAccount.Text = "" Then
                lblSaveResults.Text = "Value required"
                worker.Start()
                Exit Sub
            End If
            ' A zero credit id is allowed only if the user confirms it.
            If CrAccID = 0 Then
                If (MsgBox("Continue without Account to Credit?", MsgBoxStyle.YesNo, "Credit Account") = MsgBoxResult.No) Then
                    Exit Sub
                End If
            End If
            ' This check and the next one return without calling worker.Start. Panel visibility is
            ' decided by the paying account chosen in cboCashTransfer_SelectedIndexChanged.
            If pnlBank.Visible = True And txtChequeNumber.Text = "" Then
                lblSaveResults.Text = "Cheque No. not entered"
                Exit Sub
            End If

            If pnlCharges.Visible = True And ChargeID = 0 Then
                MsgBox("Select Bill Item", MsgBoxStyle.Information, "Accounts Payable")
                Exit Sub
            End If
            Dim nas As New fixedasset
            ' SelectedItem is Nothing when the text was typed rather than picked. Reading the id
            ' then throws, and the catch below handles it.
            nas.AssetType = New assettype(CType(cboFixedAssetType.SelectedItem, assettype).assettypeid)
            nas.AllottedTo = New employee(EmpID)
            nas.AssetCode = txtAssetCode.Text
            nas.Branch = New location(locID)
            nas.dateAcquired = dtpDateAcquired.Value.Date
            nas.Dept = New dept(DeptID)
            nas.Description = txtDescription.Text
            nas.Notes = txtNotes.Text
            ' The text converts implicitly, so non-numeric input raises a cast exception that the
            ' catch reports.
            nas.originalValue = txtAmt.Text
            nas.RegistrationNo = txtRegNo.Text
            ' A blank field becomes 0. Otherwise the text converts on assignment, for example
            ' "500" gives 500.
            nas.SalvageValue = IIf(txtSalvageValue.Text = "", 0, txtSalvageValue.Text)
            nas.SerialNo = txtSerialNo.Text
            nas.UsefulLife = IIf(txtUsefulLife.Text = "", 0, txtUsefulLife.Text)
            nas.User = auser
            nas.Vendor = New shippingagent(CType(cboVendor.SelectedItem, shippingagent).shippingagentid)
            nas.WarrantyDate = dtpWarrantyDate.Value.Date

            ' The expense and sale accounts send only the account id, with item id 0. The cost and
            ' accumulated-depreciation accounts send both the item id and the account id.
            If cboDeprExpensesAccount.Text <> "" Then
                nas.ExpenseAccountitem = New accountItem(0, "", "", 0, New account(CType(cboDeprExpensesAccount.SelectedItem, accountItem).Account.accountId), "")
            Else
                nas.ExpenseAccountitem = New accountItem(0, "", "", 0, New account(0), "")
            End If
            If cboAssetAccount.Text <> "" Then
                nas.CostAccountItem = New accountItem(CType(cboAssetAccount.SelectedItem, accountItem).AccountItemId, "", "", 0, New account(CType(cboAssetAccount.SelectedItem, accountItem).Account.accountId), "")
            Else
                nas.CostAccountItem = New accountItem(0, "", "", 0, New account(0), "")
            End If
            If cboAccumDepreciationAccount.Text <> "" Then
                nas.AccumDepaccountItem = New accountItem(CType(cboAccumDepreciationAccount.SelectedItem, accountItem).AccountItemId, "", "", 0, New account(CType(cboAccumDepreciationAccount.SelectedItem, accountItem).Account.accountId), "")
            Else
                nas.AccumDepaccountItem = New accountItem(0, "", "", 0, New account(0), "")
            End If
            If cboSaleAccount.Text <> "" Then
                nas.SaleAccountItem = New accountItem(0, "", "", 0, New account(CType(cboSaleAccount.SelectedItem, accountItem).Account.accountId), "")
            Else
                nas.SaleAccountItem = New accountItem(0, "", "", 0, New account(0), "")
            End If
            ' The percent is stored as a fraction: "12.5" becomes 12.5 / 100 = 0.125, and a blank
            ' field becomes 0.
            nas.DepreciationPercent = CDec(IIf(txtDeprPercent.Text = "", 0, txtDeprPercent.Text)) / 100
            ' The cheque number travels with the bank record. bankid is 0 when the paying account
            ' is not a bank.
            nas.Bank = New bank(bankid, "", "", 0, Nothing, txtChequeNumber.Text)
            nas.Currency = New LansaVex.freightcurrency(CurrencyId, "", txtBillCurRate.Text)
            ' Returns the new id, and only a value above 0 counts as success. ChargeID is posted
            ' only here; updates do not pass it.
            assetID = nas.AddFixedAsset(CrAccID, CrAccItemID, ChargeID)
            If assetID > 0 Then
                ' cleaner reloads the lists before SelectFixedAsset sets their texts, so the saved
                ' record is shown against fresh lists with Edit/Cancel captions.
                cleaner()
                nas.assetID = assetID
                fxdAsst = nas.SelectFixedAssetByID
                SelectFixedAsset(fxdAsst)

                lblSaveResults.Text = "Save Successful"
                worker.Start()
            Else
                lblSaveResults.Text = "Save Unsuccessfull"
                worker.Start()
                ' On failure the panel stays enabled and the caption stays Save, so the user can
                ' correct the input and retry.
                Return
            End If
            ' Locks the fields until Edit is clicked.
            pnlMain.Enabled = False
        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessfull"
            worker.Start()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fixed Asset")
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the asset from the controls under the existing assetID and saves it with
    ''' EditFixedAsset. Unlike saveInfo, it has no credit prompt and no cheque or bill item checks,
    ''' and it also sends the Discarded flag. On success it returns the form to Add mode.
    ''' </summary>
    Private Sub updateInfo()
        Try
            If cboFixedAssetType.Text = "" Or txtAmt.Text = "" Or txtDescription.Text = "" Or cboVendor.Text = "" Or cboAssetAccount.Text = "" Then
                lblSaveResults.Text = "Value required"
                worker.Start()
                Exit Sub
            End If

            Dim nas As New fixedasset
            nas.assetID = assetID
            nas.AssetType = New assettype(CType(cboFixedAssetType.SelectedItem, assettype).assettypeid)
            nas.AllottedTo = New employee(EmpID)
            nas.AssetCode = txtAssetCode.Text
            nas.Branch = New location(locID)
            nas.dateAcquired = dtpDateAcquired.Value.Date
            nas.Dept = New dept(DeptID)
            nas.Description = txtDescription.Text
            nas.Notes = txtNotes.Text
            nas.originalValue = txtAmt.Text
            nas.RegistrationNo = txtRegNo.Text
            nas.SalvageValue = IIf(txtSalvageValue.Text = "", 0, txtSalvageValue.Text)
            nas.SerialNo = txtSerialNo.Text
            nas.UsefulLife = IIf(txtUsefulLife.Text = "", 0, txtUsefulLife.Text)
            nas.User = auser
            nas.Vendor = New shippingagent(CType(cboVendor.SelectedItem, shippingagent).shippingagentid)
            nas.WarrantyDate = dtpWarrantyDate.Value.Date

            If cboDeprExpensesAccount.Text <> "" Then
                nas.ExpenseAccountitem = New accountItem(0, "", "", 0, New account(CType(cboDeprExpensesAccount.SelectedItem, accountItem).Account.accountId), "")
            Else
                nas.ExpenseAccountitem = New accountItem(0, "", "", 0, New account(0), "")
            End If
            If cboAssetAccount.Text <> "" Then
                nas.CostAccountItem = New accountItem(CType(cboAssetAccount.SelectedItem, accountItem).AccountItemId, "", "", 0, New account(CType(cboAssetAccount.SelectedItem, accountItem).Account.accountId), "")
            Else
                nas.CostAccountItem = New accountItem(0, "", "", 0, New account(0), "")
            End If
            If cboAccumDepreciationAccount.Text <> "" Then
                nas.AccumDepaccountItem = New accountItem(CType(cboAccumDepreciationAccount.SelectedItem, accountItem).AccountItemId, "", "", 0, New account(CType(cboAccumDepreciationAccount.SelectedItem, accountItem).Account.accountId), "")
            Else
                nas.AccumDepaccountItem = New accountItem(0, "", "", 0, New account(0), "")
            End If
            If cboSaleAccount.Text <> "" Then
                nas.SaleAccountItem = New accountItem(0, "", "", 0, New account(CType(cboSaleAccount.SelectedItem, accountItem).Account.accountId), "")
            Else
                nas.SaleAccountItem = New accountItem(0, "", "", 0, New account(0), "")
            End If
            nas.DepreciationPercent = CDec(IIf(txtDeprPercent.Text = "", 0, txtDeprPercent.Text)) / 100
            nas.Bank = New bank(bankid, "", "", 0, Nothing, txtChequeNumber.Text)
            nas.Currency = New LansaVex.freightcurrency(CurrencyId, "", txtBillCurRate.Text)
            If chkxDiscarded.Checked Then
                nas.Discarded = True
            Else
                nas.Discarded = False
            End If
            ' Receives the credit ids only. In the fixedasset-constructor flow these are 0,
            ' because Editing zeroes them on every paying-account selection.
            If nas.EditFixedAsset(CrAccID, CrAccItemID) = True Then
                lblSaveResults.Text = "Update Successful"
                cleaner()

            Else
                lblSaveResults.Text = "Update Unsuccessful"
                worker.Start()
                Exit Sub
            End If
            ' Shared by the success path. The failure path calls worker.Start itself before
            ' leaving.
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful"
            worker.Start()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fixed Asset")
        End Try
    End Sub
    ''' <summary>
    ''' Deletes by assetID alone. On success it resets the form to Add mode. btnDelete_Click calls
    ''' worker.Start after this returns.
    ''' </summary>
    Private Sub deleteInfo()
        Dim nbc As New fixedasset
        nbc.assetID = assetID
        If nbc.DeleteFixedAsset = False Then
            lblSaveResults.Text = "Delete Unsuccessful"
            worker.Start()
            Exit Sub
        Else
            lblSaveResults.Text = "Delete Successful"
        End If

        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub
    Private Sub loadcombos()
        ' The lists filtered by currency depend on the current CurrencyId; picking another currency
        ' reloads them (cboCurrency_SelectionChangeCommitted).
        lb.loadIncomeExpensesAccount(Me.cboDeprExpensesAccount, CurrencyId)
        ' Every list is reloaded on each call, so anything added through the helper dialogs
        ' appears after a reset.
        lb.loadFixedAssetTypes(Me.cboFixedAssetType)
        lb.loaddepts(Me.cboDepartment)
        lb.loadBranches(Me.cboBranch)
        lb.loademployees(Me.cboEmployee)
        lb.loadVendors(cboVendor)
        lb.LoadFixedAssetCharges(Me.cboExpDescription)
        lb.loadFixedAccount(cboAssetAccount, CurrencyId)
        lb.loadIncomeAccount(cboSaleAccount)
        lb.loadFixedAssetDepreciationAccount(cboAccumDepreciationAccount, CurrencyId)
        lb.loadExpensesAccount(cboDeprExpensesAccount)
        lb.loadEquityCurrentAssetsAccount(cboCashTransfer, CurrencyId)
    End Sub
    ''' <summary>
    ''' Clears the entry fields and cached ids, then reloads the lists. CrAccID, CrAccItemID,
    ''' bankid, CurrencyId and assetID are left as they are.
    ''' </summary>
    Private Sub cleaner()
        cboFixedAssetType.Text = ""
        txtAmt.Text = ""
        txtNotes.Text = ""
        txtAssetCode.Text = ""
        txtDeprPercent.Text = ""
        txtRegNo.Text = ""
        txtSerialNo.Text = ""
        ' The number 0 is assigned and becomes the text "0", which saves as a salvage value of 0.
        txtSalvageValue.Text = 0
        DeptID = 0
        ChargeID = 0
        EmpID = 0
        locID = 0
        loadcombos()
    End Sub
    Private Sub btnAssetType_Click(sender As Object, e As EventArgs) Handles btnAssetType.Click
        UIAssetTypes.ShowDialog()
    End Sub
    ''' <summary>
    ''' Acts on the caption text, so every caption assignment elsewhere must match these strings
    ''' exactly, including the ampersand. Add and Edit only unlock the form; Save and Update do the
    ''' work.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                ' The cash transfer panel is shown only when starting a new asset.
                pnlCashTransfer.Visible = True
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lblSaveResults.Text = ""
                Exit Sub
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                Exit Sub
            Case "&Update"
                updateInfo()
                Exit Sub
            Case "&Save"
                saveInfo()
        End Select
    End Sub

    ''' <summary>
    ''' Loads the currency list, then asks the store for the default currency. CurrencyId is set
    ''' from that result, which is why both editing constructors call this before loadcombos.
    ''' </summary>
    Private Sub loadcurrencies()
        lb.loadfreightcurrencies(Me.cboCurrency)
        Dim defcurrency As New currency(0)
        Dim auser As New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
        Dim defclient As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", auser)
        defcurrency = defcurrency.selectcurrency()
        CurrencyId = defcurrency.currencyid
        ' If the name matches a list item, cboCurrency_SelectedIndexChanged runs. It then sets
        ' CurrencyId from that item and fills the exchange rate.
        cboCurrency.Text = defcurrency.currencyname
    End Sub


    ''' <summary>
    ''' The default currency is reloaded every time. Lists load here only for a new asset, because
    ''' the editing constructors already loaded them before filling the fields.
    ''' </summary>
    Private Sub UINewAssets_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadcurrencies()
        If assetID = 0 Then
            loadcombos()
        End If
    End Sub

    Private Sub btnBranch_Click(sender As Object, e As EventArgs) Handles btnBranch.Click
        UILocation.ShowDialog()
    End Sub

    Private Sub btnDepartment_Click(sender As Object, e As EventArgs) Handles btnDepartment.Click
        UIDept.ShowDialog()
    End Sub

    ''' <summary>
    ''' The caption decides the result: "E&amp;xit" closes the form, and any other caption (Cancel)
    ''' discards the entry and returns to Add mode.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
                Exit Sub
            Case False
                GoTo resetting
        End Select

        Exit Sub
resetting:
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' Deletion runs only after the user answers Yes.
        If MsgBox("Are you sure you want to delete the selected record", vbQuestion + vbYesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
            worker.Start()
        End If

    End Sub

    ''' <summary>
    ''' Reloaded on every click, so vendors added through AddAgent show up without reopening the
    ''' form.
    ''' </summary>
    Private Sub cboVendor_Click(sender As Object, e As EventArgs) Handles cboVendor.Click
        lb.loadVendors(cboVendor)
    End Sub

    Private Sub cboFixedAssetType_Click(sender As Object, e As EventArgs) Handles cboFixedAssetType.Click
        lb.loadFixedAssetTypes(cboFixedAssetType)

    End Sub

    Private Sub cboFixedAssetType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFixedAssetType.SelectedIndexChanged
        ' Asset types store the rate as a fraction, so it is shown as a percent without rounding:
        ' 0.125 shows as 12.5, and saving then stores 0.125.
        txtDeprPercent.Text = (CType(cboFixedAssetType.SelectedItem, assettype).DeprPercent * 100).ToString("0.####")
    End Sub

    Private Sub btnVendor_Click(sender As Object, e As EventArgs) Handles btnVendor.Click
        AddAgent.ShowDialog()
    End Sub

    ''' <summary>
    ''' Treats the selected account item as the account that pays for the asset. The credit ids and
    ''' ChargeID are cleared first, so a failed read leaves them at 0. The names then decide which
    ''' extra panels are required: the bank panel needs a cheque number and the charges panel needs
    ''' a bill item. Exceptions are swallowed, so panels keep their earlier visibility.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        CrAccID = 0
        CrAccItemID = 0
        ChargeID = 0
        lb.LoadFixedAssetCharges(Me.cboExpDescription)
        Try
            CrAccID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            accountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName
            Dim lio As New loadsticombos

            ' Name rules are case-insensitive. An item named "Savings Account", or an account
            ' named "City Bank", shows the bank panel.
            If accountItemName.ToUpper = "Checking Account".ToUpper Or accountItemName.ToUpper = "Savings Account".ToUpper Or AccountName.ToUpper.Contains("BANK") Then
                lio.loadCheckingbanks(cboCashBank, CurrencyId, CrAccID, CrAccItemID)
                ' If the filtered bank list is empty, SelectedItem is Nothing. Reading bankid then
                ' throws, so the panel is never shown.
                bankid = CType(cboCashBank.SelectedItem, bank).bankid
                pnlBank.Visible = True
                cboCashBank.Visible = True
            Else
                cboCashBank.DataSource = Nothing
                cboCashBank.Items.Clear()
                pnlBank.Visible = False
                cboCashBank.Visible = False
                bankid = 0
            End If
            ' "Creditors", or any account containing "ACCOUNTS PAYABLE", shows the charges panel,
            ' and saveInfo then requires a bill item.
            If AccountName.ToUpper = "Creditors".ToUpper Or AccountName.ToUpper.Contains("ACCOUNTS PAYABLE") Then pnlCharges.Visible = True Else pnlCharges.Visible = False

            ' An empty item name falls back to the account name.
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName

            End If
            ' Cleared last so the names and panels above still follow the selection while editing.
            If Me.Editing = True Then
                CrAccID = 0
                CrAccItemID = 0
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboAccumDepreciationAccount_Click(sender As Object, e As EventArgs) Handles cboAccumDepreciationAccount.Click
        lb.loadFixedAssetDepreciationAccount(cboAccumDepreciationAccount, CurrencyId)
    End Sub

    ''' <summary>
    ''' After account setup, only the asset account list is refreshed.
    ''' </summary>
    Private Sub btnAccounts_Click(sender As Object, e As EventArgs) Handles btnAccounts.Click
        UIAccountSetup.ShowDialog()
        lb.loadFixedAccount(cboAssetAccount, CurrencyId)
    End Sub

    ''' <summary>
    ''' Caches the department and reloads employees for it. Errors are ignored, which leaves the
    ''' previous DeptID in place.
    ''' </summary>
    Private Sub cboDepartment_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDepartment.SelectedIndexChanged
        Try
            If cboDepartment.Text IsNot "" Then DeptID = CType(cboDepartment.SelectedItem, dept).deptid
            lb.loademployeesByDept(Me.cboEmployee, DeptID)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboAssetAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboAssetAccount.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Keeps bankid in step with the bank the user picks.
    ''' </summary>
    Private Sub cboCashBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashBank.SelectedIndexChanged
        bankid = CType(cboCashBank.SelectedItem, bank).bankid
    End Sub

    Private Sub cboCashBank_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCashBank.SelectionChangeCommitted

    End Sub

    ''' <summary>
    ''' The charges list is reloaded after the dialog. ChargeID keeps its old value until the user
    ''' picks again.
    ''' </summary>
    Private Sub btnAddExpenses_Click(sender As Object, e As EventArgs) Handles btnAddExpenses.Click
        UIAddcharges.ShowDialog()
        lb.LoadFixedAssetCharges(Me.cboExpDescription)

    End Sub

    ''' <summary>
    ''' Fires only on a user pick, so loading the list does not change ChargeID.
    ''' </summary>
    Private Sub cboExpDescription_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboExpDescription.SelectionChangeCommitted
        ChargeID = CType(cboExpDescription.SelectedItem, charge).chargeid
    End Sub

    ''' <summary>
    ''' A failed cast leaves the previous branch id in place.
    ''' </summary>
    Private Sub cboBranch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBranch.SelectedIndexChanged
        Try
            locID = CType(cboBranch.SelectedItem, location).locationid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A failed cast leaves the previous employee id in place.
    ''' </summary>
    Private Sub cboEmployee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEmployee.SelectedIndexChanged
        Try
            EmpID = CType(cboEmployee.SelectedItem, employee).employeeid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboVendor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVendor.SelectedIndexChanged

    End Sub

    Private Sub cboExpDescription_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboExpDescription.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Runs on programmatic changes too, such as the default set by loadcurrencies. The rate text
    ''' is later sent as the currency's exchange rate.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged

        txtBillCurRate.Text = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
        CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid

    End Sub

    ''' <summary>
    ''' Fires only on a user pick. cboDeprExpensesAccount is not reloaded here, so it keeps the list
    ''' loaded for the earlier currency.
    ''' </summary>
    Private Sub cboCurrency_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCurrency.SelectionChangeCommitted
        lb.loadFixedAccount(cboAssetAccount, CurrencyId)
        lb.loadFixedAssetDepreciationAccount(cboAccumDepreciationAccount, CurrencyId)
        lb.loadEquityCurrentAssetsAccount(cboCashTransfer, CurrencyId)
    End Sub

    Private Sub cboAccumDepreciationAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboAccumDepreciationAccount.SelectedIndexChanged

    End Sub
End Class
