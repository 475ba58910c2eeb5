''' <summary>
''' Accounts of the chart of accounts: name, type, category, currency, number, description and opening balance.
''' </summary>
Public Class UIAccountSetup
    ''' <summary>
    ''' Stays 0 unless the second constructor sets it. At 0, Load preselects no row. Otherwise Load
    ''' shows the row whose accountId matches.
    ''' </summary>
    Private AccountId As Integer = 0
    ''' <summary>
    ''' Chooses which accounts loadList lists. At 0 every account is listed, and above 0 only that
    ''' currency's accounts are listed.
    ''' </summary>
    Private CurrencyId As Integer = 0

    ''' <summary>
    ''' Both ids keep their 0 defaults here, so the form lists all accounts and opens with empty
    ''' fields ready for a new one.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the form on one account of the chart (edit from the chart of accounts), listing the
    ''' accounts of its currency.
    ''' </summary>
    Public Sub New(ByVal pAccountId As Integer, ByVal pCurrencyId As Integer)
        InitializeComponent()
        AccountId = pAccountId
        CurrencyId = pCurrencyId
    End Sub

    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.account = New LansaVex.account

            ' The overload is picked by CurrencyId. For example, 3 calls selectaccounts(3), while
            ' 0 calls selectaccounts() with no filter.
            For Each r As LansaVex.account In If(CurrencyId > 0, obj.selectaccounts(CurrencyId), obj.selectaccounts())
                ' Appending "" turns a Nothing from CStr into an empty string, so each column gets
                ' text.
                Dim lvitem As New ListViewItem(CStr(r.accountName) & "")
                lvitem.SubItems.Add(CStr(r.accountType) & "")
                lvitem.SubItems.Add(CStr(r.AccountNumber) & "")
                lvitem.SubItems.Add(CStr(r.accountBalance) & "")
                lvitem.SubItems.Add(CStr(r.AccountDescription) & "")
                ' lvResults_Click, btnDelete_Click and Load read the row back by casting Tag to
                ' account, so every row must carry one.
                lvitem.Tag = r
                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            ' Singular for exactly one row. Zero rows gives "0 Records Found".
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resetting lblId to "0" is what makes the next Save add instead of edit. The type, category
    ''' and currency selections are left as they are.
    ''' </summary>
    Private Sub cleaner()
        lblId.Text = "0"
        txtAccountName.Text = ""
        txtSubAccountType.Text = ""
        txtAccountNumber.Text = ""
        txtBalance.Text = ""
        txtDescription.Text = ""
        ' Delete stays off until showRow fills the fields from a row.
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Checks run in order. The first missing field shows its message, takes focus and ends
            ' the click without saving.
            If txtAccountName.Text.Trim = "" Then
                MsgBox("Please enter the account name", MsgBoxStyle.Exclamation)
                txtAccountName.Focus()
                Exit Sub
            End If
            If cboAccountType.SelectedIndex < 0 Then
                MsgBox("Please select the account type", MsgBoxStyle.Exclamation)
                cboAccountType.Focus()
                Exit Sub
            End If
            If cboCategory.SelectedIndex < 0 Then
                MsgBox("Please select the account category", MsgBoxStyle.Exclamation)
                cboCategory.Focus()
                Exit Sub
            End If
            If cboCurrency.SelectedIndex < 0 Then
                MsgBox("Please select the currency", MsgBoxStyle.Exclamation)
                cboCurrency.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.account = New LansaVex.account
            ' lblId holds "0" from cleaner or the id that showRow copied from the clicked row.
            obj.accountId = CInt(lblId.Text)
            obj.accountName = txtAccountName.Text
            obj.accountType = cboAccountType.Text
            obj.SubAccountType = txtSubAccountType.Text
            obj.accountCategory = CType(cboCategory.SelectedItem, LansaVex.accountcategory)
            obj.Currency = CType(cboCurrency.SelectedItem, LansaVex.freightcurrency)
            obj.AccountNumber = txtAccountNumber.Text
            ' Val reads only the leading number, so "12.5abc" gives 12.5. Empty or non-numeric
            ' text gives 0 instead of raising.
            obj.accountBalance = CDec(Val(txtBalance.Text))
            obj.AccountDescription = txtDescription.Text
            Dim ok As Boolean
            If lblId.Text = "0" Then
                ok = obj.add_account()
            Else
                ok = obj.edit_account()
            End If
            ' On success the form is cleared and the list reloaded to show the change. On failure
            ' the fields stay for another try.
            If ok Then
                lblSaveResults.Text = "Save Successful"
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
            ' With no row selected the click does nothing. Otherwise it deletes the account stored
            ' in the first selected row's Tag.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.account = CType(lvResults.SelectedItems(0).Tag, LansaVex.account)
                ' After a delete, cleaner returns the form to new-account mode before the list
                ' reloads.
                If obj.deleteaccount() Then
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
            ' A click that leaves no selection, such as on empty space, changes nothing.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.account = CType(lvResults.SelectedItems(0).Tag, LansaVex.account)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.account)
        lblId.Text = CStr(r.accountId)
        txtAccountName.Text = r.accountName
        cboAccountType.Text = r.accountType
        txtSubAccountType.Text = r.SubAccountType
        ' Items are matched by id, so the row's object need not be the same instance as a combo
        ' item. If the object is Nothing, or no id matches, the combo keeps its earlier selection.
        If r.accountCategory IsNot Nothing Then
            For i As Integer = 0 To cboCategory.Items.Count - 1
                If CType(cboCategory.Items(i), LansaVex.accountcategory).accountcategoryid = r.accountCategory.accountcategoryid Then cboCategory.SelectedIndex = i
            Next
        End If
        If r.Currency IsNot Nothing Then
            For i As Integer = 0 To cboCurrency.Items.Count - 1
                If CType(cboCurrency.Items(i), LansaVex.freightcurrency).freightcurrencyid = r.Currency.freightcurrencyid Then cboCurrency.SelectedIndex = i
            Next
        End If
        txtAccountNumber.Text = r.AccountNumber
        txtBalance.Text = CStr(r.accountBalance)
        txtDescription.Text = r.AccountDescription
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        If item Is Nothing Then Exit Sub
        ' FindStringExact compares display text without regard to case and returns -1 when nothing
        ' matches.
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        ' The fallback runs only when the text is not found and a ValueMember is set. It reads
        ' that property by name from the item and from each combo entry, and the last equal entry
        ' wins. A missing property ends in the empty Catch.
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            Try
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' If both searches fail, idx stays -1 and the current selection is kept.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIAccountSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' The combos are filled before loadList and showRow, because showRow selects category
            ' and currency by scanning the combo items.
            cboAccountType.Items.AddRange(New Object() {"Assets", "Liability", "Equity", "Income", "Expense"})
            cb.loadAccountCategories(cboCategory)
            cb.loadfreightcurrencies(cboCurrency)
            cleaner()
            loadList()
            ' Every row is checked, and a matching row is selected and shown. If the account is
            ' not in the list, for example under another currency, the fields stay empty in
            ' new-account mode.
            If AccountId > 0 Then
                For Each lvitem As ListViewItem In lvResults.Items
                    If CType(lvitem.Tag, LansaVex.account).accountId = AccountId Then
                        lvitem.Selected = True
                        showRow(CType(lvitem.Tag, LansaVex.account))
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
