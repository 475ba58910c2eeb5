' Lists the accounts for one chosen currency and opens account dialogs from that list. On load,
' the currency combo is filled, a starting currency is chosen and the list is loaded. Changing the
' currency reloads the list. Clicking a row stores the account's id, name and currency in the
' form's fields. Double-clicking a row, or using the transactions menu item, opens the
' transactions form with those stored values.
Imports LansaVex

Public Class UIChartOfAccounts

    Dim CurrencyId As Integer
    Dim accountName As String
    ''' <summary>
    ''' Stays 0 until a row click stores a selection, so opening transactions before any click
    ''' passes 0.
    ''' </summary>
    Dim AccountId As Integer = 0
    Dim cb As New loadsticombos

    Private Sub UIChartOfAccounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim entry As New LansaVex.currency(0, "")

        loadcurrencies()

        ' The returned entry gives the starting filter id and the text shown in the combo.
        entry = entry.selectcurrency()

        CurrencyId = entry.currencyid
        cboCurrency.Text = entry.currencyname
        LoadAccounts()
    End Sub

    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub

    Private Sub LoadAccounts()
        Dim entry As New account(0, "", "", 0, Nothing, Nothing, "", "", 0, 0, #12:00:00 AM#, "", "", "")

        Dim ds As ArrayList = entry.selectaccounts(CurrencyId)

        lvAccounts.SetObjects(ds)
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        ' Expects every combo item to be a freightcurrency; any other item type makes this cast
        ' throw.
        CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
        LoadAccounts()
    End Sub

    Private Sub EditToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim f As New UIAccountSetup(AccountId, CurrencyId)
        f.ShowDialog()
    End Sub

    Private Sub btnNewAccount_Click(sender As Object, e As EventArgs) Handles btnNewAccount.Click
        Dim f As New UIAccountSetup
        f.ShowDialog()
    End Sub

    Private Sub lvAccounts_DoubleClick(sender As Object, e As EventArgs) Handles lvAccounts.DoubleClick
        Try
            Dim f As New UIChartAccountTransactions(AccountId, accountName)
            f.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AccountTransactionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountTransactionsToolStripMenuItem.Click
        Dim f As New UIChartAccountTransactions(AccountId, accountName)
        f.ShowDialog()
    End Sub

    Private Async Function GetLvInvoiceObject() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)
            ' If several rows are selected, the last one's values are kept. If none are selected,
            ' the earlier values stay.
            For Each eto As account In Me.lvAccounts.SelectedObjects
                With eto
                    ' Changing CurrencyId here also changes the filter used by the next
                    ' LoadAccounts call.
                    CurrencyId = .Currency.freightcurrencyid
                    accountName = .accountName

                    AccountId = .accountId
                End With
            Next

        Catch ex As Exception
            Return "OK"
        End Try
        Return "OK"
    End Function

    Private Async Sub lvAccounts_Click(sender As Object, e As EventArgs) Handles lvAccounts.Click
        Await GetLvInvoiceObject()
    End Sub
End Class
