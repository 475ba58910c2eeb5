' Maintains the company's bank accounts through a caption-driven form: btnAdd moves from Add to
' Save, or from Edit to Update, and btnExit switches between Exit and Cancel. Choosing a currency
' reloads the ledger-account combo box with the bank ledger accounts for that currency. That is
' why the currency must be set before the account, both when a row is shown and when a record is
' built. Searching fetches every bank and filters in memory. Each save, update or delete refreshes
' the list, resets the form and starts the worker timer that later clears the status labels.
Imports LansaVex
''' <summary>
''' Lists, adds, edits and deletes the company's bank accounts. Each bank is kept in one currency
''' under one bank ledger account item; name, account number, currency and ledger account are required.
''' </summary>
Public Class AddBank
    ''' <summary>
    ''' All banks whose name or account number holds the search text.
    ''' </summary>
    Private Function banksLike(ByVal value As String) As ArrayList
        ' The full bank list is fetched on every search and filtered here, so search cost grows
        ' with the number of banks rather than with the matches.
        Dim all As ArrayList = New bank().selectbank()
        Dim found As New ArrayList
        If all Is Nothing Then Return found
        For Each b As bank In all
            ' Matching is case-insensitive on name or account number. For example "abc" matches a
            ' bank named "ABC Trust" or account "00ABC1", and a value of " " trims to "" and
            ' returns every bank.
            If value.Trim = "" OrElse b.Name.ToUpper.Contains(value.Trim.ToUpper) OrElse b.AccountNo.ToUpper.Contains(value.Trim.ToUpper) Then found.Add(b)
        Next
        Return found
    End Function
    ''' <summary>
    ''' Selects the list entry whose property prop equals id.
    ''' </summary>
    Private Sub selectById(ByVal cbo As ComboBox, ByVal prop As String, ByVal id As Integer)
        ' The selection is cleared first, so an id with no matching item leaves the combo box with
        ' nothing selected instead of keeping the previous item.
        cbo.SelectedIndex = -1
        For Each o As Object In cbo.Items
            ' CallByName reads the named property at run time. Each item must expose that property
            ' with a value CInt accepts, or the call throws.
            If CInt(CallByName(o, prop, CallType.Get)) = id Then
                cbo.SelectedItem = o
                Exit Sub
            End If
        Next
    End Sub
    Private Sub cboCurrency_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectedIndexChanged
        Dim cur As freightcurrency = TryCast(cboCurrency.SelectedItem, freightcurrency)
        ' The accounts list is cleared even when no currency is chosen, so an account from another
        ' currency cannot stay selected.
        cboAccount.Items.Clear()
        If cur Is Nothing Then Exit Sub
        Dim cb As New loadsticombos
        ' Only ledger accounts for the chosen currency's id are offered, which keeps each bank's
        ' account in its own currency.
        cb.loadBankAccountAccounts(cboAccount, cur.freightcurrencyid)
    End Sub
    ''' <summary>
    ''' Refuses empty required fields with a message, as the neighbouring Add forms do.
    ''' </summary>
    Private Function checkRequired() As Boolean
        If txtname.Text.Trim = "" Then
            MsgBox("Please enter the bank name", MsgBoxStyle.Exclamation, "Value Required")
            txtname.Focus()
            Return False
        End If
        If txtAccountNo.Text.Trim = "" Then
            MsgBox("Please enter the account number", MsgBoxStyle.Exclamation, "Value Required")
            txtAccountNo.Focus()
            Return False
        End If
        ' The combo boxes are checked by their Text rather than by SelectedItem.
        If cboCurrency.Text.Trim = "" Then
            MsgBox("Please select the currency", MsgBoxStyle.Exclamation, "Value Required")
            cboCurrency.Focus()
            Return False
        End If
        If cboAccount.Text.Trim = "" Then
            MsgBox("Please select the ledger account", MsgBoxStyle.Exclamation, "Value Required")
            cboAccount.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Builds the record from the fields; the id comes from lblId, which is 0 for a new record.
    ''' </summary>
    Private Function fromFields() As bank
        ' The currency and ledger account are passed as the selected objects themselves, not as
        ' ids, and the account type comes from the combo box text.
        Return New bank(CInt(lblId.Text), txtname.Text.Trim, cboAccountType.Text, 0, cboAccount.SelectedItem, txtAccountNo.Text.Trim, cboCurrency.SelectedItem,
                        txtBranch.Text, txtSwiftCode.Text, chkShowOnInvoice.Checked, txtBusinessName.Text, txtBankCountry.Text)
    End Function
    Private Sub saveInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As bank = fromFields()

            If (c.addbank) Then
                lblSaveResults.Text = "Save Successful"
                ' On success the upper-cased bank name is left in the shared NewBillofLading value
                ' for the calling form to read.
                NewBillofLading = c.Name.ToUpper
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                worker.Start()
                ' A failed save keeps the form in Save mode with the typed values so the user can
                ' retry.
                Exit Sub
            End If
            fill_Listview(c.Name)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub updateInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As bank = fromFields()
            If (c.editbank) Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            fill_Listview(c.Name)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub deleteInfo()
        Dim c As bank = fromFields()
        ' A result of 0 is treated as nothing deleted; any other number counts as success.
        If c.deletebank = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        fill_Listview(" ")
        reset()
    End Sub
    Private Sub fill_Listview(ByVal value As String)
        Dim i As Integer = 0
        lvResults.Items.Clear()
        Try
            ' banksLike never returns Nothing, so the check below only guards this call against
            ' later change.
            Dim tlist As ArrayList = banksLike(value)
            If tlist Is Nothing Then tlist = New ArrayList
            For Each c As bank In tlist
                Dim lv1 As New ListViewItem(c.Name)
                lv1.SubItems.Add(c.AccountNo)
                ' Each listed bank must carry a Currency and an AccountItem. If either is Nothing,
                ' the exception stops the loop, the message is shown, and the count covers only
                ' the rows added so far.
                lv1.SubItems.Add(c.Currency.currencysymbol)
                lv1.SubItems.Add(c.AccountItem.AccountItemName)
                lv1.Tag = c
                lvResults.Items.Add(lv1)
                i += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The count gives the label, for example 1 → "1 Record Found", 4 → "4 Records Found".
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub cleaner()
        txtname.Text = ""
        txtAccountNo.Text = ""
        ' Clearing the currency raises SelectedIndexChanged, which empties the accounts list. The
        ' explicit Clear on the next line also covers the case where no currency was selected and
        ' the event does not fire.
        cboCurrency.SelectedIndex = -1
        cboAccount.Items.Clear()
        ' New records default to the "General" account type.
        cboAccountType.Text = "General"
        txtBranch.Text = ""
        txtSwiftCode.Text = ""
        txtBusinessName.Text = ""
        txtBankCountry.Text = ""
        chkShowOnInvoice.Checked = False
        lblId.Text = "0"
    End Sub
    Private Sub reset()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvResults.Enabled = True
        txtSearcher.Enabled = True
        btnLoadAll.Enabled = True
        worker.Start()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The captions, including the ampersand marker, are the form's state. A caption changed
        ' here without matching the Case labels and btnExit's test stops the buttons from working.
        Select Case btnAdd.Text
            Case "&Add"
                cleaner()
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtSearcher.Enabled = False
                btnLoadAll.Enabled = False
                txtname.Focus()
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtname.Focus()
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        If btnExit.Text = "E&xit" Then
            Me.Close()
        Else
            reset()
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", vbYesNo + vbQuestion, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Try
                deleteInfo()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Shows the clicked row in the fields; the row's record is kept in its Tag.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        Dim c As bank = lvResults.SelectedItems(0).Tag
        txtname.Text = c.Name
        txtAccountNo.Text = c.AccountNo
        ' The currency must be selected first, because its change handler reloads cboAccount.
        ' Selecting the account before it would be wiped out by that reload.
        selectById(cboCurrency, "freightcurrencyid", c.Currency.freightcurrencyid)
        ' If the stored account is not among the accounts loaded for the currency, selectById
        ' leaves nothing selected and checkRequired will refuse an update.
        selectById(cboAccount, "AccountItemId", c.AccountItem.AccountItemId)
        cboAccountType.Text = c.Accounttype
        txtBranch.Text = c.Branch
        txtSwiftCode.Text = c.SwiftCode
        txtBusinessName.Text = c.BankBusinessName
        txtBankCountry.Text = c.BankCountry
        chkShowOnInvoice.Checked = c.ShowOnInvoice
        lblId.Text = c.bankid.ToString
        ' As in AddPort, only the Admin and Accounts groups may delete.
        btnDelete.Enabled = UserGroup = "Admin" Or UserGroup = "Accounts"
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadAll.Click
        fill_Listview(txtSearcher.Text.Trim)
    End Sub
    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearcher.KeyUp
        If e.KeyCode = Keys.Enter Then btnLoadAll.PerformClick()
    End Sub
    ''' <summary>
    ''' Stopping the timer on its first tick makes each Start clear the status labels exactly once.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub
    Private Sub AddBank_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim cb As New loadsticombos
        cb.loadfreightcurrencies(cboCurrency)
        ' Currencies load first so a clicked row can select its currency. Passing " " lists every
        ' bank because banksLike trims it to empty.
        fill_Listview(" ")

    End Sub

End Class
