' Lists outstanding debtor balances (per client invoice) and creditor balances (per bill and
' shipping agent), and posts opening balances for one selected row or for every checked row. Load
' fills both list views. Clicking a row copies its columns into form fields. Each button then
' posts either all checked rows, read straight from their columns, or the single selected row,
' read from those fields. The column order written by the fill methods must match the indexes the
' click and reset methods read back.
Imports LansaVex

Public Class UIOpeningBalances
    ''' <summary>
    ''' The click handlers set these from the last clicked row: amt, curID and clientID for debtors,
    ''' vamt and vendorID for creditors. resetBalance and resetCreditor read them back.
    ''' </summary>
    Dim curID As Integer = 0, clientID As Integer = 0, amt As Decimal = 0, vendorID As Integer, vamt As Decimal, vCurID As Integer
    Private Sub UIOpeningBalances_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fillListview()
        fillListviewCreditors()
    End Sub
    Private Sub fillListview()
        Try
            ' This instance is built with empty values and is used only to call
            ' SelectInvoiceBalances.
            Dim inv As New clientinvoice(0, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
            Dim rs As ArrayList = inv.SelectInvoiceBalances
            ' The list is cleared before the Nothing check, so a failed query leaves it empty
            ' rather than stale.
            lvResults.Items.Clear()
            ' SelectInvoiceBalances has already shown its error.
            If rs Is Nothing Then Exit Sub
            For Each itm As clientinvoice In rs
                ' Columns are 0 consignee name, 1 currency symbol, 2 amount due, 3 currency id, 4
                ' client id. lvResults_Click and resetMany read columns 2 to 4 by index, so
                ' reordering them breaks posting.
                Dim lvi As New ListViewItem(itm.norrarix.consignee.name)
                With lvi.SubItems
                    .Add(itm.Currency.currencysymbol)
                    .Add(itm.amoundue)
                    .Add(itm.Currency.freightcurrencyid)
                    .Add(itm.norrarix.consignee.clientid)
                End With
                lvResults.Items.Add(lvi)
            Next
        Catch ex As Exception
            MessageBox.Show("Could not load debtor balances: " & ex.Message, "Opening Balances", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub fillListviewCreditors()
        Try
            Dim bil As New bill(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, 0)
            Dim bills As ArrayList = bil.selectCreditorBalances
            lvCreditors.Items.Clear()
            ' selectCreditorBalances has already shown its error.
            If bills Is Nothing Then Exit Sub
            For Each itm As bill In bills
                ' Columns are 0 balance, 1 agent name, 2 item type, 3 account and item, 4 agent
                ' id, 5 account id, 6 item id. The readers use columns 0 and 4.
                Dim lvi As New ListViewItem(itm.billbalance)
                With lvi.SubItems
                    .Add(itm.shippingagent.name)
                    .Add(itm.Billchargetype.accountItem.AccountItemType)
                    ' For example, account "Payables" with item "Freight" is shown as "Payables(
                    ' Freight )".
                    .Add(itm.Billchargetype.accountItem.Account.accountName + "( " + itm.Billchargetype.accountItem.AccountItemName + " )")
                    .Add(itm.shippingagent.shippingagentid)
                    .Add(itm.Billchargetype.accountItem.Account.accountId)
                    .Add(itm.Billchargetype.accountItem.AccountItemId)
                End With
                lvCreditors.Items.Add(lvi)
            Next
        Catch ex As Exception
            MessageBox.Show("Could not load creditor balances: " & ex.Message, "Opening Balances", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub lvCreditors_Click(sender As Object, e As EventArgs) Handles lvCreditors.Click
        Try
            ' SelectedItems(0) throws when the click selects nothing. The catch absorbs this, and
            ' the earlier field values and button state remain.
            With lvCreditors.SelectedItems(0)
                ' The text is converted implicitly to Decimal and Integer. Non-numeric text throws
                ' before the button is enabled.
                vamt = .SubItems(0).Text
                vendorID = .SubItems(4).Text

            End With
            btnCreditorBalance.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    Private Sub resetManyCreditors()
        ' Each checked row becomes its own bill, using the amount from column 0, the agent id from
        ' column 4 and the date from dtpCreditorYear.
        For i As Int16 = 0 To lvCreditors.CheckedItems.Count - 1
            Dim bil As New bill(0, 0, 0, lvCreditors.CheckedItems(i).SubItems(0).Text, New shippingagent(lvCreditors.CheckedItems(i).SubItems(4).Text, "", "", "", "", "", "", "", ""), Nothing, New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", dtpCreditorYear.Value.Date, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, 0)
            ' The button is disabled once any row's call returns True, and it stays disabled for
            ' the remaining rows. A False result leaves it unchanged.
            If bil.VendorOpeningBalance Then
                btnCreditorBalance.Enabled = False
            End If
        Next
    End Sub
    Private Sub resetCreditor()
        ' This is the single-row form, built from the fields set by lvCreditors_Click. The return
        ' value is ignored, so the button stays enabled.
        Dim bil As New bill(0, 0, 0, vamt, New shippingagent(vendorID, "", "", "", "", "", "", "", ""), Nothing, New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", dtpCreditorYear.Value.Date, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, 0)
        bil.VendorOpeningBalance()
    End Sub
    Private Sub lvResults_Click(sender As System.Object, e As System.EventArgs) Handles lvResults.Click
        Try
            With lvResults.SelectedItems(0)
                ' These read the amount, currency id and client id from columns 2, 3 and 4.
                amt = .SubItems(2).Text
                curID = .SubItems(3).Text
                clientID = .SubItems(4).Text
            End With
            btnAdd.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    Private Sub resetBalance()
        ' Only the amount, client id, currency id, user myuserid and the DateTimePicker1 date are
        ' meaningful here; the other arguments are empty.
        Dim inv As New clientinvoice(0, amt, New norrarix(0, New client(clientID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), Nothing, New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", DateTimePicker1.Value.Date, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, New freightcurrency(curID, "", 0, "", Nothing, Nothing, "", ""), Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
        inv.ResetInvoiceBalances()
    End Sub
    Private Sub resetMany()
        For i As Int16 = 0 To lvResults.CheckedItems.Count - 1
            ' This is the same construction as resetBalance, but the values come from this checked
            ' row's columns rather than from the fields.
            Dim inv As New clientinvoice(0, lvResults.CheckedItems(i).SubItems(2).Text, New norrarix(0, New client(lvResults.CheckedItems(i).SubItems(4).Text, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), Nothing, New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", DateTimePicker1.Value.Date, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, New freightcurrency(lvResults.CheckedItems(i).SubItems(3).Text, "", 0, "", Nothing, Nothing, "", ""), Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
            ' As with creditors, a True result disables the button for the rest of the loop.
            If inv.ResetInvoiceBalances Then
                btnAdd.Enabled = False
            End If
        Next
    End Sub
    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        ' Checked rows take precedence, so any checked row means the selection is ignored. With
        ' none checked and exactly one selected, the values from the last click are posted.
        If lvResults.CheckedItems.Count > 0 Then
            resetMany()
        ElseIf lvResults.SelectedItems.Count = 1 Then
            resetBalance()
        End If
    End Sub

    Private Sub lvResults_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvResults.ItemChecked
        ' Unchecking the last row disables posting even if a row is still selected, until that row
        ' is clicked again.
        If lvResults.CheckedItems.Count > 0 Then
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If
    End Sub

    Private Sub btnCreditorBalance_Click(sender As Object, e As EventArgs) Handles btnCreditorBalance.Click
        ' This uses the same precedence as btnAdd_Click: checked rows first, otherwise a single
        ' selected row.
        If lvCreditors.CheckedItems.Count > 0 Then
            resetManyCreditors()
        ElseIf lvCreditors.SelectedItems.Count = 1 Then
            resetCreditor()
        End If
    End Sub

    Private Sub lvCreditors_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvCreditors.ItemChecked
        ' This mirrors lvResults_ItemChecked for the creditor list and its button.
        If lvCreditors.CheckedItems.Count > 0 Then
            btnCreditorBalance.Enabled = True
        Else
            btnCreditorBalance.Enabled = False
        End If
    End Sub
End Class
