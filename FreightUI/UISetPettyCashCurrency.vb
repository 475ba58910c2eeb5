' Lets the user assign a currency to a petty cash account item, or change an existing assignment,
' and lists the current assignments. The selection fields below are filled either by committing
' choices in the two combos or by clicking a listed row, and btnSet_Click then sends them on. The
' caption of btnSet chooses between creating ("Set") and updating ("Update"). After each save the
' list is rebuilt.
Imports LansaVex
Public Class UISetPettyCashCurrency

    ''' <summary>
    ''' The account, account item and currency IDs are shared between the selection handlers and
    ''' btnSet_Click.
    ''' </summary>
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    Dim curID As Integer = 0
    Dim CurrencyRate As Decimal = 1
    ''' <summary>
    ''' Balance text of the last clicked row; it is only read on the update path.
    ''' </summary>
    Dim bal As String
    Private Sub UISetPettyCashCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call loadcurrencies()
        ' This runs with curID still 0, because no currency has been committed yet at load.
        Call loadTransferTo()
        Call fillist()
    End Sub
    Private Sub loadcurrencies()
        Dim lcbs As New loadsticombos
        lcbs.loadfreightcurrencies(cboCurrency)
    End Sub

    Private Sub loadTransferTo()
        Dim lcbs As New loadsticombos
        lcbs.loadTransferToAccount(cboAccount, curID)
    End Sub

    Private Sub fillist()
        Dim pcurrencies As New banktransactions(0, 0D, Nothing, Date.MinValue, Nothing)
        Dim bks As ArrayList = pcurrencies.SelectPettyCashCurrency

        Try
            lvPettyCash.Items.Clear()
            ' An empty or Nothing result leaves the list cleared.
            If bks Is Nothing OrElse bks.Count = 0 Then Exit Sub
            For Each bs As bank In bks
                ' The column order is name, account, symbol, currency ID, item ID, account ID,
                ' balance, and lvPettyCash_Click reads these by index, so reordering them breaks
                ' it.
                Dim cur = New ListViewItem(bs.AccountItem.AccountItemName)
                With cur.SubItems
                    .Add(bs.AccountItem.Account.accountName)
                    .Add(bs.Currency.currencysymbol)
                    .Add(bs.Currency.freightcurrencyid)
                    .Add(bs.AccountItem.AccountItemId)
                    .Add(bs.AccountItem.Account.accountId)
                    .Add(bs.AccountItem.AccountItemBalance)
                End With
                cur.Tag = bs
                lvPettyCash.Items.Add(cur)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        Dim pcurrencies As New banktransactions(0, 0D, Nothing, Date.MinValue, Nothing)
        If btnSet.Text = "Set" Then
            If pcurrencies.SetPettyCashCurrency(CrAccountID, CrAccountItemID, curID) = True Then
                MsgBox("OK")
                ' It stays disabled until another account is committed, which re-enables it.
                btnSet.Enabled = False
            End If
        Else
            If curID = 0 Then Exit Sub
            ' An update is refused while the row's balance is above zero; for example, a balance
            ' of "150.00" exits here.
            If bal > 0 Then Exit Sub
            If pcurrencies.UpdatePettyCashCurrency(CrAccountID, CrAccountItemID, curID) = True Then
                MsgBox("Updated")
            End If
        End If
        ' The list refreshes whether or not the save succeeded.
        Call fillist()
    End Sub

    Private Sub cboAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboAccount.SelectedIndexChanged

    End Sub

    Private Sub cboAccount_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboAccount.SelectionChangeCommitted

        CrAccountID = CType(cboAccount.SelectedItem, accountItem).Account.accountId
        CrAccountItemID = CType(cboAccount.SelectedItem, accountItem).AccountItemId
        btnSet.Enabled = True

    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged

    End Sub

    Private Sub cboCurrency_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCurrency.SelectionChangeCommitted
        curID = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
        CurrencyRate = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
        ' The accounts offered are those of the chosen currency.
        loadTransferTo()

    End Sub

    Private Sub lvPettyCash_Click(sender As Object, e As EventArgs) Handles lvPettyCash.Click
        Dim itm As ListViewItem = lvPettyCash.SelectedItems(0)
        cboCurrency.Text = itm.SubItems(2).Text
        ' The cell text is converted implicitly to the numeric fields.
        curID = itm.SubItems(3).Text
        CrAccountItemID = itm.SubItems(4).Text
        CrAccountID = itm.SubItems(5).Text
        bal = itm.SubItems(6).Text
        itm = Nothing
        If curID > 0 Then btnSet.Text = "Update"
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Only the caption resets; the IDs and balance chosen earlier are kept.
        btnSet.Text = "Set"

    End Sub
End Class
