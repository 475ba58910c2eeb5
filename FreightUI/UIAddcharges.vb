''' <summary>
''' Charges and expense items: name, type, tax, rate, currency, unit, the account it posts to and its billable account.
''' </summary>
Public Class UIAddcharges
    ''' <summary>
    ''' The name of the row last clicked; the edit procedure gets it to find the charge by its old name.
    ''' </summary>
    Private oldName As String = ""

    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        ' Any failure while reading or listing is shown in a message box, and rows added before
        ' the failure stay in the list.
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.charge = New LansaVex.charge

            ' The argument 0 is passed to selectAllcharges for every load of the list.
            For Each r As LansaVex.charge In obj.selectAllcharges(0)
                Dim lvitem As New ListViewItem(CStr(r.chargename) & "")
                ' The type column shows the raw code, "c" or "d", from the type combo filled at
                ' load.
                lvitem.SubItems.Add(CStr(r.type) & "")
                lvitem.SubItems.Add(CStr(r.chargeRate) & "")
                ' The currency column shows the symbol of the rate's currency.
                lvitem.SubItems.Add(CStr(r.RateCurrency.currencysymbol) & "")
                lvitem.SubItems.Add(CStr(r.Unit) & "")
                lvitem.SubItems.Add(CStr(r.Account.accountName) & "")
                lvitem.Tag = r
                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            ' Picks singular or plural: 1 gives "1 Record Found", while any other count uses
            ' "Records".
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
        ' "0" is the marker btnSave reads to choose addcharge over editcharge.
        lblId.Text = "0"
        txtChargeName.Text = ""
        txtRate.Text = ""
        txtWht.Text = ""
        chkTaxable.Checked = False
        chkBillable.Checked = False
        oldName = ""
        ' The combos are not reset here, so a new charge starts with the selections last shown.
        ' Delete stays off until a row is clicked.
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The checks run in field order and stop at the first missing one, focusing it. The
            ' unit and billable account are not required.
            If txtChargeName.Text.Trim = "" Then
                MsgBox("Please enter the charge name", MsgBoxStyle.Exclamation)
                txtChargeName.Focus()
                Exit Sub
            End If
            If cboType.SelectedIndex < 0 Then
                MsgBox("Please select the charge type", MsgBoxStyle.Exclamation)
                cboType.Focus()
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
                MsgBox("Please select the account", MsgBoxStyle.Exclamation)
                cboAccount.Focus()
                Exit Sub
            End If
            If cboCategory.SelectedIndex < 0 Then
                MsgBox("Please select the category", MsgBoxStyle.Exclamation)
                cboCategory.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.charge = New LansaVex.charge
            ' The id is 0 for a new charge, or the chargeid that showRow put in the label.
            obj.chargeid = CInt(lblId.Text)
            obj.chargename = txtChargeName.Text
            obj.type = cboType.Text
            ' The check box is stored as a Short, 1 or 0, and showRow reads it back by comparing
            ' with 1.
            obj.taxable = CShort(If(chkTaxable.Checked, 1, 0))
            obj.taxTable = CType(cboTaxTable.SelectedItem, LansaVex.taxtable)
            ' Val gives 0 for blank or non-numeric text, so an empty rate saves as 0, and "3.5%"
            ' saves as 3.5.
            obj.chargeRate = CDec(Val(txtRate.Text))
            obj.RateCurrency = CType(cboCurrency.SelectedItem, LansaVex.freightcurrency)
            ' The unit is taken as free text, so any typed value is saved even if it is not in the
            ' list.
            obj.Unit = cboUnit.Text
            obj.accountItem = CType(cboAccount.SelectedItem, LansaVex.accountItem)
            ' The posting account is taken from the chosen account item, so the two always agree.
            obj.Account = obj.accountItem.Account
            obj.Billable = chkBillable.Checked
            ' Without a billable account the charge's own account is used.
            If cboBillableAccount.SelectedIndex < 0 Then
                obj.BillableAccountItem = obj.accountItem
            Else
                obj.BillableAccountItem = CType(cboBillableAccount.SelectedItem, LansaVex.accountItem)
            End If
            obj.Category = CType(cboCategory.SelectedItem, LansaVex.ChargeCategory)
            Dim ok As Boolean
            ' addcharge returns a Boolean, while editcharge returns a number where 0 means
            ' failure. Both receive the txtWht amount read through Val.
            If lblId.Text = "0" Then
                ok = obj.addcharge(CDec(Val(txtWht.Text)))
            Else
                ok = obj.editcharge(oldName, CDec(Val(txtWht.Text))) <> 0
            End If
            If ok Then
                lblSaveResults.Text = "Save Successful"
                ' On success the fields are cleared and the list reloaded. On failure the fields
                ' stay for another try.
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
            ' Delete works on the selected row's Tag object, not on lblId.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.charge = CType(lvResults.SelectedItems(0).Tag, LansaVex.charge)
                ' Any nonzero result from deletecharge counts as success.
                If obj.deletecharge() <> 0 Then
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
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.charge = CType(lvResults.SelectedItems(0).Tag, LansaVex.charge)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.charge)
        ' With the row's id in lblId, the next Save edits this row.
        lblId.Text = CStr(r.chargeid)
        txtChargeName.Text = r.chargename
        oldName = r.chargename
        cboType.Text = r.type
        ' Only a stored value of exactly 1 checks the box; any other value leaves it clear.
        chkTaxable.Checked = (r.taxable = 1)
        pickItem(cboTaxTable, r.taxTable)
        txtRate.Text = CStr(r.chargeRate)
        pickItem(cboCurrency, r.RateCurrency)
        ' The stored withholding value goes back into txtWht, so saving again passes it on
        ' unchanged.
        txtWht.Text = CStr(r.wihtax)
        cboUnit.Text = r.Unit
        pickItem(cboAccount, r.accountItem)
        chkBillable.Checked = r.Billable
        ' If the row has no billable account item, pickItem leaves the billable combo as it was.
        pickItem(cboBillableAccount, r.BillableAccountItem)
        pickItem(cboCategory, r.Category)
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        If item Is Nothing Then Exit Sub
        ' The first try matches the displayed text; the fallback below compares ValueMember values
        ' as strings, and the last match wins.
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            Try
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIAddcharges_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' "c" and "d" are the only type codes offered, and Save requires one of them to be
            ' selected.
            cboType.Items.AddRange(New Object() {"c", "d"})
            cb.loadTaxTables(cboTaxTable)
            cb.loadfreightcurrencies(cboCurrency)
            cb.loadunitmeasures(cboUnit)
            cb.loadAccountTypes(cboAccount)
            ' The billable account combo uses the same account list as the main account combo.
            cb.loadAccountTypes(cboBillableAccount)
            cb.LoadChargeCategory(cboCategory)
            cleaner()
            loadList()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
