''' <summary>
''' Store products and items: name, code, category, unit, prices, stock quantity and the accounts they post to.
''' </summary>
Public Class UIAddProductItems
    ''' <summary>
    ''' The kind of item a new row gets (e.g. "Product" from requisitions and purchase orders).
    ''' </summary>
    Private itemKind As String = "Product"
    ''' <summary>
    ''' Set by showRow to the name the clicked row had when it was shown, and emptied by cleaner.
    ''' editProductItem receives it together with the possibly changed txtName.
    ''' </summary>
    Private oldName As String = ""

    ''' <summary>
    ''' With this constructor itemKind stays "Product", so cleaner shows "Product" in the kind
    ''' combo.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal pItemKind As String)
        InitializeComponent()
        ' cleaner copies this into cboChargeType.Text, so the form opens with it. If the text
        ' matches none of "Product", "Material" or "Service", SelectedIndex stays -1 and Save asks
        ' for the kind.
        itemKind = pItemKind
    End Sub

    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            ' A fresh productItem serves only to call selectAllcharges.
            Dim obj As LansaVex.productItem = New LansaVex.productItem

            For Each r As LansaVex.productItem In obj.selectAllcharges()
                ' CStr of Nothing gives Nothing, and the & "" turns that into an empty string, so
                ' no subitem text is Nothing.
                Dim lvitem As New ListViewItem(CStr(r.chargename) & "")
                lvitem.SubItems.Add(CStr(r.ProductCode) & "")
                lvitem.SubItems.Add(CStr(r.ChargeType) & "")
                lvitem.SubItems.Add(CStr(r.chargeRate) & "")
                lvitem.SubItems.Add(CStr(r.Unitmeasure.chargeunitmeasurename) & "")
                lvitem.Tag = r
                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            ' Picks singular or plural: 1 gives "1 Record Found", while 0 or 3 give "0 Records
            ' Found" and "3 Records Found".
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cleaner()
        ' "0" is the marker btnSave reads to add a new row instead of editing one.
        lblId.Text = "0"
        txtName.Text = ""
        txtProductCode.Text = ""
        txtPrice.Text = ""
        txtCostPrice.Text = ""
        txtQty.Text = ""
        txtReorderLevel.Text = ""
        ' Load adds the kind items before calling cleaner, so this text selects the matching entry
        ' rather than only showing it.
        cboChargeType.Text = itemKind
        oldName = ""
        ' Delete stays off until showRow enables it for a clicked row.
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The checks run in field order and stop at the first missing one, focusing that
            ' control so the user can fix it.
            If txtName.Text.Trim = "" Then
                MsgBox("Please enter the item name", MsgBoxStyle.Exclamation)
                txtName.Focus()
                Exit Sub
            End If
            If cboChargeType.SelectedIndex < 0 Then
                MsgBox("Please select the kind of item", MsgBoxStyle.Exclamation)
                cboChargeType.Focus()
                Exit Sub
            End If
            If cboCategory.SelectedIndex < 0 Then
                MsgBox("Please select the category", MsgBoxStyle.Exclamation)
                cboCategory.Focus()
                Exit Sub
            End If
            If cboUnit.SelectedIndex < 0 Then
                MsgBox("Please select the unit", MsgBoxStyle.Exclamation)
                cboUnit.Focus()
                Exit Sub
            End If
            If cboCurrency.SelectedIndex < 0 Then
                MsgBox("Please select the currency", MsgBoxStyle.Exclamation)
                cboCurrency.Focus()
                Exit Sub
            End If
            If cboTaxTable.SelectedIndex < 0 Then
                MsgBox("Please select the tax table", MsgBoxStyle.Exclamation)
                cboTaxTable.Focus()
                Exit Sub
            End If
            If cboAccount.SelectedIndex < 0 Then
                MsgBox("Please select the income account", MsgBoxStyle.Exclamation)
                cboAccount.Focus()
                Exit Sub
            End If
            If cboCostAccount.SelectedIndex < 0 Then
                MsgBox("Please select the cost account", MsgBoxStyle.Exclamation)
                cboCostAccount.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.productItem = New LansaVex.productItem
            ' The id is 0 for a new item, or the ProductItemid that showRow put in the label.
            obj.ProductItemid = CInt(lblId.Text)
            obj.chargename = txtName.Text
            ' Every item saved here gets the type "c".
            obj.type = "c"
            obj.ChargeType = cboChargeType.Text
            obj.ItemCategory = CType(cboCategory.SelectedItem, LansaVex.itemcategory)
            obj.Unitmeasure = CType(cboUnit.SelectedItem, LansaVex.chargeunitmeasure)
            ' Val reads the leading number and gives 0 for blank or non-numeric text, e.g.
            ' "12.5kg" gives 12.5 and "" gives 0, so a blank price saves as 0.
            obj.chargeRate = CDec(Val(txtPrice.Text))
            obj.RateCurrency = CType(cboCurrency.SelectedItem, LansaVex.freightcurrency)
            obj.taxTable = CType(cboTaxTable.SelectedItem, LansaVex.taxtable)
            obj.accountItem = CType(cboAccount.SelectedItem, LansaVex.accountItem)
            obj.Account = obj.accountItem.Account
            obj.ExtraChargeDescription = New LansaVex.chargeExtraDescription()
            Dim inv As New LansaVex.inventory
            inv.CostPrice = CDec(Val(txtCostPrice.Text))
            ' CInt rounds to the nearest integer, with halves going to the even number: "7.6"
            ' gives 8 and "2.5" gives 2.
            inv.Qty = CInt(Val(txtQty.Text))
            inv.ReorderLevel = CDec(Val(txtReorderLevel.Text))
            inv.ProductCode = txtProductCode.Text
            ' The inventory takes its currency, category and sale account from the item so both
            ' parts agree; only the cost account comes from its own combo.
            inv.CPCurrency = obj.RateCurrency
            inv.Category = obj.ItemCategory
            inv.SaleAccount = obj.Account
            inv.CostAccount = CType(cboCostAccount.SelectedItem, LansaVex.accountItem).Account
            obj.Inventory = inv
            Dim ok As Boolean
            ' addProductItem returns a Boolean, while editProductItem returns a number where 0
            ' means failure; both are folded into ok.
            If lblId.Text = "0" Then
                ok = obj.addProductItem(0D)
            Else
                ok = obj.editProductItem(oldName, 0D) <> 0
            End If
            If ok Then
                lblSaveResults.Text = "Save Successful"
                ' On success the fields are cleared and the list reloaded so the saved row shows.
                ' On failure the fields are kept for another try.
                cleaner()
                loadList()
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Delete works on the row selected in the list, using the object in its Tag, not on
            ' lblId.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.productItem = CType(lvResults.SelectedItems(0).Tag, LansaVex.productItem)
                ' Any nonzero result counts as a successful delete.
                If obj.deleteProductItem() <> 0 Then
                    lblSaveResults.Text = "Delete Successful"
                    cleaner()
                    loadList()
                Else
                    lblSaveResults.Text = "Delete Unsuccessful"
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the fields from the row clicked, so Save updates that row.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' A click on empty space in the list leaves nothing selected.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.productItem = CType(lvResults.SelectedItems(0).Tag, LansaVex.productItem)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.productItem)
        ' With the row's id in lblId, the next Save edits this row instead of adding one.
        lblId.Text = CStr(r.ProductItemid)
        txtName.Text = r.chargename
        oldName = r.chargename
        txtProductCode.Text = r.ProductCode
        cboChargeType.Text = r.ChargeType
        pickItem(cboCategory, r.ItemCategory)
        pickItem(cboUnit, r.Unitmeasure)
        txtPrice.Text = CStr(r.chargeRate)
        pickItem(cboCurrency, r.RateCurrency)
        pickItem(cboTaxTable, r.taxTable)
        pickItem(cboAccount, r.accountItem)
        ' With no Inventory the cost, quantity and reorder fields keep whatever text they held
        ' before.
        If r.Inventory IsNot Nothing Then
            txtCostPrice.Text = CStr(r.Inventory.CostPrice)
            txtQty.Text = CStr(r.Inventory.Qty)
            txtReorderLevel.Text = CStr(r.Inventory.ReorderLevel)
        End If
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        ' A Nothing value leaves the combo's current selection as it is.
        If item Is Nothing Then Exit Sub
        ' The first try matches the text the combo would display for the item.
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        ' The fallback runs only when the combo has a ValueMember to compare.
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            ' If an object lacks the ValueMember property, CallByName throws and the fallback
            ' ends, keeping whatever match was found so far.
            Try
                ' The property is read late-bound by name, and values are compared as strings, so
                ' an integer id 5 matches "5".
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    ' The loop has no exit, so the last matching item wins.
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' With no match the combo is left unchanged.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIAddProductItems_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' The kind items are added before cleaner so that itemKind can select one of them.
            cboChargeType.Items.AddRange(New Object() {"Product", "Material", "Service"})
            cb.loaditemcategories(cboCategory)
            cb.loadunitmeasures(cboUnit)
            cb.loadfreightcurrencies(cboCurrency)
            cb.loadTaxTables(cboTaxTable)
            cb.loadAccountTypes(cboAccount)
            ' Both account combos are filled by the same loader, so they offer the same accounts.
            cb.loadAccountTypes(cboCostAccount)
            cleaner()
            ' cleaner runs before loadList, so the form opens in add mode.
            loadList()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
